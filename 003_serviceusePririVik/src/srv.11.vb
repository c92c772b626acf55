' Wraps remote SOAP operations on folders and documents as client calls. Each operation comes in
' three styles that send the same request: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and an event style in which an Async method starts
' InvokeAsync and a private completion callback raises a typed Completed event. Every operation
' takes an authentication ticket first, then a path, boolean detail flags, or both, and yields one
' XmlNode. The argument arrays must keep the declared parameter order of the attributed
' synchronous method, because the protocol serializes them by position under that method's name.
' Each completion delegate field is filled on first use and then shared by every async call of its
' operation on this proxy.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Finishes a call started by the matching Begin method. EndInvoke waits for the reply and
    ''' rethrows any SOAP fault or transport error here rather than in Begin. The reply value sits
    ''' at index 0, so an array holding one node yields that node. A Nothing result passes through
    ''' CType as Nothing, and any other object type raises InvalidCastException.
    ''' </summary>
    Public Function EndGetFavorites(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so a handler cannot tell this call apart from other
    ''' GetFavorites calls started the same way.
    ''' </summary>
    Public Overloads Sub GetFavoritesAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        Me.GetFavoritesAsync(AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    Public Overloads Sub GetFavoritesAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' Creates the delegate once per proxy instance and reuses it for every later GetFavorites
        ' async call. Without the check, each call would allocate a fresh delegate to the same
        ' method.
        If (Me.GetFavoritesOperationCompleted Is Nothing) Then
            Me.GetFavoritesOperationCompleted = AddressOf Me.OnGetFavoritesOperationCompleted
        End If
        ' The array must list the arguments in the operation's parameter order. Swapping two of
        ' the Boolean flags would still compile but would ask the server for different detail.
        ' userState comes back unchanged in the completed event, so callers can match replies to
        ' requests.
        Me.InvokeAsync("GetFavorites", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetFavoritesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFavoritesOperationCompleted(ByVal arg As Object)
        ' With no subscriber to GetFavoritesCompleted, the reply is dropped, including any error,
        ' so a failed call with no listener raises nothing.
        If (Not (Me.GetFavoritesCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast from
            ' Object holds. The callback is posted through the asynchronous operation that
            ' InvokeAsync created for the call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the results, error, cancellation flag and userState into the typed args. A
            ' failed call therefore reaches the handler as a value instead of being thrown.
            RaiseEvent GetFavoritesCompleted(Me, New GetFavoritesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds this method to the remote GetMyDocumentsAndFolders action as a document/literal call
    ''' with wrapped parameters. The request is one element named after the operation, its children
    ''' are the arguments in declared order, and the reply wraps a single return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMyDocumentsAndFolders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMyDocumentsAndFolders(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Blocks the calling thread until the server answers and throws for a server fault. The
        ' first string must equal this method's own name, because the protocol uses it to find the
        ' attribute and parameter layout above.
        Dim results() As Object = Me.Invoke("GetMyDocumentsAndFolders", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        ' The wrapped reply carries exactly one return value, so index 0 is the node. An empty
        ' result arrives as Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Returns at once without waiting for the server. When the reply arrives, callback runs; the
    ''' caller then passes the same IAsyncResult to EndGetMyDocumentsAndFolders to get the node or
    ''' the exception.
    ''' </summary>
    Public Function BeginGetMyDocumentsAndFolders(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetMyDocumentsAndFolders", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Call this once per Begin call. Only here does a failed request surface as an exception, so
    ''' skipping it hides errors.
    ''' </summary>
    Public Function EndGetMyDocumentsAndFolders(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState. The call still completes through
    ''' GetMyDocumentsAndFoldersCompleted, but its args carry no state to tell it apart.
    ''' </summary>
    Public Overloads Sub GetMyDocumentsAndFoldersAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        Me.GetMyDocumentsAndFoldersAsync(AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    Public Overloads Sub GetMyDocumentsAndFoldersAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' Fills the shared completion delegate on the first event-style call; later calls reuse
        ' the same delegate.
        If (Me.GetMyDocumentsAndFoldersOperationCompleted Is Nothing) Then
            Me.GetMyDocumentsAndFoldersOperationCompleted = AddressOf Me.OnGetMyDocumentsAndFoldersOperationCompleted
        End If
        ' Uses the same six-element array as the blocking and Begin forms: ticket, then withrules,
        ' withpropertysets, withsecurity, withOwner and withVersions. All three styles therefore
        ' send an identical request.
        Me.InvokeAsync("GetMyDocumentsAndFolders", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetMyDocumentsAndFoldersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMyDocumentsAndFoldersOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is attached, so an unobserved call costs
        ' nothing beyond the request itself.
        If (Not (Me.GetMyDocumentsAndFoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler gets the error and cancellation flag alongside the results, so it should
            ' check Error before it uses the reply.
            RaiseEvent GetMyDocumentsAndFoldersCompleted(Me, New GetMyDocumentsAndFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation has no withrules flag, so each of its argument arrays holds five elements:
    ''' the ticket, then four flags.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCheckedoutDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCheckedoutDocuments(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' For example, GetCheckedoutDocuments(t, True, False, False, True) sends {t, True, False,
        ' False, True}, which sets withpropertysets and withVersions and clears withsecurity and
        ' withOwner.
        Dim results() As Object = Me.Invoke("GetCheckedoutDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Builds the same five-element array as the blocking call, so both styles agree on the wire.
    ''' </summary>
    Public Function BeginGetCheckedoutDocuments(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCheckedoutDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Any fault from the server or the network is thrown here, not from
    ''' BeginGetCheckedoutDocuments.
    ''' </summary>
    Public Function EndGetCheckedoutDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState to the overload below.
    ''' </summary>
    Public Overloads Sub GetCheckedoutDocumentsAsync(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        Me.GetCheckedoutDocumentsAsync(AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    Public Overloads Sub GetCheckedoutDocumentsAsync(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' Fills the completion delegate on the first call and reuses it afterwards.
        If (Me.GetCheckedoutDocumentsOperationCompleted Is Nothing) Then
            Me.GetCheckedoutDocumentsOperationCompleted = AddressOf Me.OnGetCheckedoutDocumentsOperationCompleted
        End If
        ' The order of ticket then four flags must match the synchronous method's parameters, or
        ' the server reads values under the wrong names.
        Me.InvokeAsync("GetCheckedoutDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetCheckedoutDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCheckedoutDocumentsOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed, the completion, including any error, is discarded.
        If (Not (Me.GetCheckedoutDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw results array, the error, the cancellation flag and
            ' userState.
            RaiseEvent GetCheckedoutDocumentsCompleted(Me, New GetCheckedoutDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same five-parameter shape as GetCheckedoutDocuments, with no withrules flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRecentDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRecentDocuments(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Blocks until the reply arrives. Index 0 of the returned array holds the XmlNode or
        ' Nothing.
        Dim results() As Object = Me.Invoke("GetRecentDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetRecentDocuments(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback and asyncState are passed straight to BeginInvoke, and asyncState comes
        ' back on the returned IAsyncResult.
        Return Me.BeginInvoke("GetRecentDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    Public Function EndGetRecentDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the call has not finished yet, so calling this early blocks rather
        ' than failing.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetRecentDocumentsAsync(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Passes Nothing as userState, so several such calls in flight look alike to the handler.
        Me.GetRecentDocumentsAsync(AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    Public Overloads Sub GetRecentDocumentsAsync(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        If (Me.GetRecentDocumentsOperationCompleted Is Nothing) Then
            ' Binds the callback lazily, once per proxy instance.
            Me.GetRecentDocumentsOperationCompleted = AddressOf Me.OnGetRecentDocumentsOperationCompleted
        End If
        ' Sends the five arguments in declared order; the completion arrives through
        ' OnGetRecentDocumentsOperationCompleted.
        Me.InvokeAsync("GetRecentDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetRecentDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRecentDocumentsOperationCompleted(ByVal arg As Object)
        ' Raises the event only when someone has subscribed; otherwise the reply is dropped.
        If (Not (Me.GetRecentDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetRecentDocumentsCompleted(Me, New GetRecentDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same six values as GetMyDocumentsAndFolders, including withrules, under its own
    ''' operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDownloadQue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDownloadQue(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' The operation name string must match this method's name exactly. With any other string,
        ' the protocol cannot find the binding to use.
        Dim results() As Object = Me.Invoke("GetDownloadQue", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetDownloadQue(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same six-element array as the blocking call.
        Return Me.BeginInvoke("GetDownloadQue", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    Public Function EndGetDownloadQue(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes the call and casts index 0. Any fault from the remote call is rethrown by
        ' EndInvoke.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetDownloadQueAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Forwards Nothing as userState to the seven-argument overload.
        Me.GetDownloadQueAsync(AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    Public Overloads Sub GetDownloadQueAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        If (Me.GetDownloadQueOperationCompleted Is Nothing) Then
            ' Creates the completion delegate once and keeps it for reuse.
            Me.GetDownloadQueOperationCompleted = AddressOf Me.OnGetDownloadQueOperationCompleted
        End If
        ' Six arguments are sent, in the same order as the synchronous method.
        Me.InvokeAsync("GetDownloadQue", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetDownloadQueOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDownloadQueOperationCompleted(ByVal arg As Object)
        ' With no subscriber to GetDownloadQueCompleted, the completion is ignored.
        If (Not (Me.GetDownloadQueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDownloadQueCompleted(Me, New GetDownloadQueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds a Path string right after the ticket, ahead of the five flags, giving seven parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFoldersAndDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFoldersAndDocuments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' For example, GetFoldersAndDocuments(t, "/a", True, False, False, False, True) sends a
        ' seven-element array whose index 1 is "/a". The server reads each value under its
        ' parameter name, so the order here must follow the signature.
        Dim results() As Object = Me.Invoke("GetFoldersAndDocuments", New Object() {AuthenticationTicket, Path, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetFoldersAndDocuments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same seven-element array as the blocking form; the path stays at index 1.
        Return Me.BeginInvoke("GetFoldersAndDocuments", New Object() {AuthenticationTicket, Path, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    Public Function EndGetFoldersAndDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any error surfaces here, and a missing result yields Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetFoldersAndDocumentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Forwards Nothing as userState, keeping the path and flags in their original order.
        Me.GetFoldersAndDocumentsAsync(AuthenticationTicket, Path, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    Public Overloads Sub GetFoldersAndDocumentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        If (Me.GetFoldersAndDocumentsOperationCompleted Is Nothing) Then
            ' Shares one completion delegate across every GetFoldersAndDocuments async call on
            ' this proxy.
            Me.GetFoldersAndDocumentsOperationCompleted = AddressOf Me.OnGetFoldersAndDocumentsOperationCompleted
        End If
        ' Sends the seven values in declared order, the same request as the synchronous call.
        Me.InvokeAsync("GetFoldersAndDocuments", New Object() {AuthenticationTicket, Path, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetFoldersAndDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFoldersAndDocumentsOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.GetFoldersAndDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFoldersAndDocumentsCompleted(Me, New GetFoldersAndDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a path and four flags but no withVersions flag. Its parameter names, with their own
    ''' casing such as WithRules and withPropertySets, become the request element names, so renaming
    ''' or recasing them changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolders(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean) As System.Xml.XmlNode
        ' Sends a six-element array: ticket, path, then WithRules, withPropertySets, withSecurity
        ' and withOwner.
        Dim results() As Object = Me.Invoke("GetFolders", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetFolders(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors the blocking call's array, so both styles send the same request.
        Return Me.BeginInvoke("GetFolders", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner}, callback, asyncState)
    End Function
    
    Public Function EndGetFolders(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for and unwraps the single return value; faults are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetFoldersAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean)
        ' Forwards Nothing as userState.
        Me.GetFoldersAsync(AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner, Nothing)
    End Sub
    
    Public Overloads Sub GetFoldersAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal userState As Object)
        ' Fills the shared completion delegate on first use.
        If (Me.GetFoldersOperationCompleted Is Nothing) Then
            Me.GetFoldersOperationCompleted = AddressOf Me.OnGetFoldersOperationCompleted
        End If
        ' Argument order follows the synchronous signature exactly.
        Me.InvokeAsync("GetFolders", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner}, Me.GetFoldersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFoldersOperationCompleted(ByVal arg As Object)
        ' Skips event raising when nothing listens to GetFoldersCompleted.
        If (Not (Me.GetFoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFoldersCompleted(Me, New GetFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This variant takes only the ticket and a path and no flags, so its request carries just two
    ''' child elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFoldersAndDocuments1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFoldersAndDocuments1(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' The two-element array is {ticket, path}. The string must match this method's name, which
        ' carries the numeric suffix.
        Dim results() As Object = Me.Invoke("GetFoldersAndDocuments1", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetFoldersAndDocuments1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Passes the same two arguments; completion arrives through the callback, then
        ' EndGetFoldersAndDocuments1.
        Return Me.BeginInvoke("GetFoldersAndDocuments1", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    Public Function EndGetFoldersAndDocuments1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns index 0 cast to XmlNode, or Nothing if the server returned no node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetFoldersAndDocuments1Async(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards Nothing as userState to the three-argument overload.
        Me.GetFoldersAndDocuments1Async(AuthenticationTicket, Path, Nothing)
    End Sub
    
    Public Overloads Sub GetFoldersAndDocuments1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Binds the completion callback once per proxy and reuses it.
        If (Me.GetFoldersAndDocuments1OperationCompleted Is Nothing) Then
            Me.GetFoldersAndDocuments1OperationCompleted = AddressOf Me.OnGetFoldersAndDocuments1OperationCompleted
        End If
        ' Sends ticket then path, in the order of the synchronous method.
        Me.InvokeAsync("GetFoldersAndDocuments1", New Object() {AuthenticationTicket, Path}, Me.GetFoldersAndDocuments1OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFoldersAndDocuments1OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the completion and any error are dropped.
        If (Not (Me.GetFoldersAndDocuments1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFoldersAndDocuments1Completed(Me, New GetFoldersAndDocuments1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another two-parameter operation taking just the ticket and a path, bound to its own action
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolders1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolders1(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' The reply is read from index 0 of the result array, like every other operation here.
        Dim results() As Object = Me.Invoke("GetFolders1", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetFolders1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the two-element array for the non-blocking form.
        Return Me.BeginInvoke("GetFolders1", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    Public Function EndGetFolders1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Faults raised by the remote call surface at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetFolders1Async(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Passes Nothing as userState to the three-argument overload.
        Me.GetFolders1Async(AuthenticationTicket, Path, Nothing)
    End Sub
    
    Public Overloads Sub GetFolders1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Fills the completion delegate lazily, on the first event-style call.
        If (Me.GetFolders1OperationCompleted Is Nothing) Then
            Me.GetFolders1OperationCompleted = AddressOf Me.OnGetFolders1OperationCompleted
        End If
        ' Ticket then path, matching the synchronous signature.
        Me.InvokeAsync("GetFolders1", New Object() {AuthenticationTicket, Path}, Me.GetFolders1OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFolders1OperationCompleted(ByVal arg As Object)
        ' Raises GetFolders1Completed only when a handler exists.
        If (Not (Me.GetFolders1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFolders1Completed(Me, New GetFolders1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Also takes just the ticket and a path, with no detail flags.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocuments1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocuments1(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends {ticket, path} under the exact method name and unwraps index 0 as the node.
        Dim results() As Object = Me.Invoke("GetDocuments1", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetDocuments1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same two-element array for the Begin/End style.
        Return Me.BeginInvoke("GetDocuments1", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    Public Function EndGetDocuments1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke rethrows any fault; a non-XmlNode result would fail the cast below.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetDocuments1Async(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards Nothing as userState to the overload that also takes a state object, so
        ' handlers cannot match this call by state.
        Me.GetDocuments1Async(AuthenticationTicket, Path, Nothing)
    End Sub
    
End Class
