' Wraps a remote SOAP document service so callers can fetch documents, specific document versions
' and zip bundles, ask for download info, create URLs, and send content either whole or in pieces
' tied to an upload handler. Each operation follows one pattern: a blocking call through Invoke, a
' Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async pair over InvokeAsync
' that raises a matching Completed event. Every call packs its arguments into an Object array in
' the order the service method declares them, and every result is read from slot zero of the
' returned array and cast to the declared type. UploadFileChunk, DeleteUploadHandler and the two
' WithHandler methods all take an UploadHandler string, so a caller threads one value through
' several calls.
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
    Public Function EndDownloadZip(ByVal asyncResult As System.IAsyncResult) As Byte()
        ' asyncResult must be the value returned when the DownloadZip call was begun on this same
        ' client; EndInvoke blocks until the reply arrives and rethrows any fault the call
        ' produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply carries one value, so slot zero holds the zip bytes; a missing element yields
        ' Nothing, because CType of Nothing to an array type gives Nothing rather than throwing.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub DownloadZipAsync(ByVal AuthenticationTicket As String, ByVal Paths As String)
        ' Forwards with a Nothing userState, so the UserState seen in the completion event is
        ' Nothing and cannot tell overlapping calls apart.
        Me.DownloadZipAsync(AuthenticationTicket, Paths, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadZipAsync(ByVal AuthenticationTicket As String, ByVal Paths As String, ByVal userState As Object)
        ' The callback delegate is created once and kept in this field, so later calls reuse it
        ' instead of allocating a new delegate each time.
        If (Me.DownloadZipOperationCompleted Is Nothing) Then
            Me.DownloadZipOperationCompleted = AddressOf Me.OnDownloadZipOperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply comes, it calls the cached callback through
        ' the synchronization context captured at this point, so a call started on a UI thread
        ' reports back on that thread.
        Me.InvokeAsync("DownloadZip", New Object() {AuthenticationTicket, Paths}, Me.DownloadZipOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownloadZipOperationCompleted(ByVal arg As Object)
        ' DownloadZipCompletedEvent is the backing field Visual Basic creates for the
        ' DownloadZipCompleted event; when nobody has subscribed, the result is dropped and no
        ' event args are built.
        If (Not (Me.DownloadZipCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds for
            ' every call made through DownloadZipAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error and Cancelled are passed through unchanged; when the call failed,
            ' Error is set and Results is not meant to be read.
            RaiseEvent DownloadZipCompleted(Me, New DownloadZipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DownloadDocument(ByVal AuthenticationTicket As String, ByVal Path As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Invoke looks up the SOAP metadata by the method name given here, so the string must
        ' match the name of this attributed method; the call blocks until the reply arrives and
        ' throws if the service returns a fault.
        Dim results() As Object = Me.Invoke("DownloadDocument", New Object() {AuthenticationTicket, Path})
        ' The return attribute marks the bytes as base64Binary, so they travel as Base64 text and
        ' are decoded back into a Byte array before this cast.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Function BeginDownloadDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once; the callback runs on whatever thread finishes the request rather than
        ' on the caller's context, and asyncState comes back as IAsyncResult.AsyncState.
        Return Me.BeginInvoke("DownloadDocument", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDownloadDocument(ByVal asyncResult As System.IAsyncResult) As Byte()
        ' Pass the IAsyncResult from BeginDownloadDocument; handing in one from a different
        ' operation leaves results that do not match this method's return type.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same single-slot result as the blocking DownloadDocument, so both paths give the caller
        ' identical bytes.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub DownloadDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Convenience overload for callers that do not need to tell completions apart.
        Me.DownloadDocumentAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazy set-up keeps one delegate per operation; each operation has its own field, so
        ' DownloadDocument completions never reach another operation's handler.
        If (Me.DownloadDocumentOperationCompleted Is Nothing) Then
            Me.DownloadDocumentOperationCompleted = AddressOf Me.OnDownloadDocumentOperationCompleted
        End If
        ' The argument order {ticket, Path} must match the blocking DownloadDocument, since both
        ' are serialized against the same method metadata.
        Me.InvokeAsync("DownloadDocument", New Object() {AuthenticationTicket, Path}, Me.DownloadDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownloadDocumentOperationCompleted(ByVal arg As Object)
        ' Without subscribers the downloaded bytes are discarded silently; attach the handler
        ' before calling DownloadDocumentAsync to receive them.
        If (Not (Me.DownloadDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the object passed to the four-argument overload, letting a handler
            ' match this completion to the request that started it.
            RaiseEvent DownloadDocumentCompleted(Me, New DownloadDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadDocumentVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DownloadDocumentVersion(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The order {ticket, Path, VersionNumber} is read by position, so
        ' DownloadDocumentVersion(ticket, path, 3) sends 3 as the third parameter element;
        ' VersionNumber is sent as given, with no range check here.
        Dim results() As Object = Me.Invoke("DownloadDocumentVersion", New Object() {AuthenticationTicket, Path, VersionNumber})
        ' As with DownloadDocument, the base64Binary return is decoded into a Byte array before
        ' the cast.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Function BeginDownloadDocumentVersion(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments as the blocking call, followed by the standard callback and state
        ' pair.
        Return Me.BeginInvoke("DownloadDocumentVersion", New Object() {AuthenticationTicket, Path, VersionNumber}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDownloadDocumentVersion(ByVal asyncResult As System.IAsyncResult) As Byte()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Yields the same bytes the blocking DownloadDocumentVersion would return for those
        ' arguments.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub DownloadDocumentVersionAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer)
        ' Nothing is passed as userState, so completions from this overload carry no caller tag.
        Me.DownloadDocumentVersionAsync(AuthenticationTicket, Path, VersionNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadDocumentVersionAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal userState As Object)
        ' The field stays Nothing until the first async call, so a client that only uses the
        ' blocking methods never creates this delegate.
        If (Me.DownloadDocumentVersionOperationCompleted Is Nothing) Then
            Me.DownloadDocumentVersionOperationCompleted = AddressOf Me.OnDownloadDocumentVersionOperationCompleted
        End If
        ' VersionNumber is boxed into the Object array; Option Strict Off does not affect it
        ' because the parameter is already typed Integer.
        Me.InvokeAsync("DownloadDocumentVersion", New Object() {AuthenticationTicket, Path, VersionNumber}, Me.DownloadDocumentVersionOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownloadDocumentVersionOperationCompleted(ByVal arg As Object)
        ' Checking the backing field first avoids building
        ' DownloadDocumentVersionCompletedEventArgs when nobody listens.
        If (Not (Me.DownloadDocumentVersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is reported separately from Error, so a handler checks both before using
            ' Results.
            RaiseEvent DownloadDocumentVersionCompleted(Me, New DownloadDocumentVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDownloadInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDownloadInfo(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' The result is typed XmlNode, so the reply element is kept as raw XML and the caller
        ' reads its fields out of the node.
        Dim results() As Object = Me.Invoke("GetDownloadInfo", New Object() {AuthenticationTicket, Path})
        ' Returns Nothing when the reply has no result element, so callers test for Nothing before
        ' walking the node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDownloadInfo(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same {ticket, Path} pair as the blocking call; the callback is optional and may be
        ' Nothing if the caller polls or waits on the IAsyncResult.
        Return Me.BeginInvoke("GetDownloadInfo", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDownloadInfo(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Gives the same XmlNode shape as GetDownloadInfo.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDownloadInfoAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards to the overload with a Nothing userState.
        Me.GetDownloadInfoAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDownloadInfoAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Same cached-delegate rule as the other Async methods.
        If (Me.GetDownloadInfoOperationCompleted Is Nothing) Then
            Me.GetDownloadInfoOperationCompleted = AddressOf Me.OnGetDownloadInfoOperationCompleted
        End If
        ' The XmlNode result is reached later through the completion event args, not through a
        ' return value.
        Me.InvokeAsync("GetDownloadInfo", New Object() {AuthenticationTicket, Path}, Me.GetDownloadInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDownloadInfoOperationCompleted(ByVal arg As Object)
        ' If GetDownloadInfoCompleted has no subscribers, the XmlNode reply is lost.
        If (Not (Me.GetDownloadInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the XmlNode in slot zero; the event args built here expose it to the
            ' handler.
            RaiseEvent GetDownloadInfoCompleted(Me, New GetDownloadInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateURL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateURL(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AddressURL As String) As System.Xml.XmlNode
        ' Path and AddressURL are both String, so swapping them still compiles but sends each
        ' value in the other's element; the array order must stay {ticket, Path, AddressURL}.
        Dim results() As Object = Me.Invoke("CreateURL", New Object() {AuthenticationTicket, Path, AddressURL})
        ' The reply is handed back as raw XML with no check of its content here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateURL(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AddressURL As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps the same three-string order as CreateURL before the callback and state.
        Return Me.BeginInvoke("CreateURL", New Object() {AuthenticationTicket, Path, AddressURL}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateURL(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking CreateURL.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateURLAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AddressURL As String)
        ' Forwards with userState set to Nothing.
        Me.CreateURLAsync(AuthenticationTicket, Path, AddressURL, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateURLAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AddressURL As String, ByVal userState As Object)
        ' One delegate is cached per client instance.
        If (Me.CreateURLOperationCompleted Is Nothing) Then
            Me.CreateURLOperationCompleted = AddressOf Me.OnCreateURLOperationCompleted
        End If
        ' Runs the same CreateURL request as the blocking call, with the outcome delivered through
        ' CreateURLCompleted.
        Me.InvokeAsync("CreateURL", New Object() {AuthenticationTicket, Path, AddressURL}, Me.CreateURLOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateURLOperationCompleted(ByVal arg As Object)
        ' No handler means the reply is dropped without notice.
        If (Not (Me.CreateURLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the context captured when CreateURLAsync was called.
            RaiseEvent CreateURLCompleted(Me, New CreateURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateUploadHandler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUploadHandler(ByVal AuthenticationTicket As String, ByVal PreferedChunkSize As Integer) As System.Xml.XmlNode
        ' PreferedChunkSize is sent exactly as given, so zero or negative values are not rejected
        ' here and any limit is up to the service.
        Dim results() As Object = Me.Invoke("CreateUploadHandler", New Object() {AuthenticationTicket, PreferedChunkSize})
        ' The reply is raw XML; whatever UploadHandler value later calls need has to be read out
        ' of this node by the caller.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUploadHandler(ByVal AuthenticationTicket As String, ByVal PreferedChunkSize As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the same CreateUploadHandler request as the blocking call without waiting.
        Return Me.BeginInvoke("CreateUploadHandler", New Object() {AuthenticationTicket, PreferedChunkSize}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUploadHandler(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same XmlNode result as CreateUploadHandler.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUploadHandlerAsync(ByVal AuthenticationTicket As String, ByVal PreferedChunkSize As Integer)
        ' Forwards with a Nothing userState.
        Me.CreateUploadHandlerAsync(AuthenticationTicket, PreferedChunkSize, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUploadHandlerAsync(ByVal AuthenticationTicket As String, ByVal PreferedChunkSize As Integer, ByVal userState As Object)
        ' Same lazy delegate set-up as the other operations.
        If (Me.CreateUploadHandlerOperationCompleted Is Nothing) Then
            Me.CreateUploadHandlerOperationCompleted = AddressOf Me.OnCreateUploadHandlerOperationCompleted
        End If
        ' The two arguments are boxed in the same order as the blocking call.
        Me.InvokeAsync("CreateUploadHandler", New Object() {AuthenticationTicket, PreferedChunkSize}, Me.CreateUploadHandlerOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUploadHandlerOperationCompleted(ByVal arg As Object)
        ' No subscriber means the XML reply from CreateUploadHandler is lost.
        If (Not (Me.CreateUploadHandlerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before reading the result.
            RaiseEvent CreateUploadHandlerCompleted(Me, New CreateUploadHandlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUploadHandler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteUploadHandler(ByVal AuthenticationTicket As String, ByVal UploadHandler As String) As System.Xml.XmlNode
        ' Sends the handler string unchanged; an empty or unknown value is not checked here.
        Dim results() As Object = Me.Invoke("DeleteUploadHandler", New Object() {AuthenticationTicket, UploadHandler})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteUploadHandler(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same {ticket, UploadHandler} order as the blocking call.
        Return Me.BeginInvoke("DeleteUploadHandler", New Object() {AuthenticationTicket, UploadHandler}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteUploadHandler(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same raw XML result as DeleteUploadHandler.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteUploadHandlerAsync(ByVal AuthenticationTicket As String, ByVal UploadHandler As String)
        ' Forwards with userState set to Nothing.
        Me.DeleteUploadHandlerAsync(AuthenticationTicket, UploadHandler, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUploadHandlerAsync(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal userState As Object)
        ' The delegate is created on first use and reused afterwards.
        If (Me.DeleteUploadHandlerOperationCompleted Is Nothing) Then
            Me.DeleteUploadHandlerOperationCompleted = AddressOf Me.OnDeleteUploadHandlerOperationCompleted
        End If
        ' The completion is reported through DeleteUploadHandlerCompleted rather than returned.
        Me.InvokeAsync("DeleteUploadHandler", New Object() {AuthenticationTicket, UploadHandler}, Me.DeleteUploadHandlerOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUploadHandlerOperationCompleted(ByVal arg As Object)
        ' Skips building event args when DeleteUploadHandlerCompleted has no subscribers.
        If (Not (Me.DeleteUploadHandlerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent DeleteUploadHandlerCompleted(Me, New DeleteUploadHandlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadFileChunk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadFileChunk(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileChunk() As Byte, ByVal ChunkHEXCRC As String, ByVal LastChunk As Boolean) As System.Xml.XmlNode
        ' FileChunk is sent as base64Binary, so its size on the wire grows by about a third: a
        ' 3000-byte chunk becomes 4000 Base64 characters. ChunkHEXCRC and LastChunk are passed as
        ' the caller supplies them, with nothing computed or checked here.
        Dim results() As Object = Me.Invoke("UploadFileChunk", New Object() {AuthenticationTicket, UploadHandler, FileChunk, ChunkHEXCRC, LastChunk})
        ' Gives each chunk's reply as raw XML for the caller to inspect before sending the next
        ' chunk.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadFileChunk(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal FileChunk() As Byte, ByVal ChunkHEXCRC As String, ByVal LastChunk As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starting several chunk uploads at once through BeginInvoke gives no ordering guarantee
        ' between them; a caller that needs order must wait for each to finish before beginning
        ' the next.
        Return Me.BeginInvoke("UploadFileChunk", New Object() {AuthenticationTicket, UploadHandler, FileChunk, ChunkHEXCRC, LastChunk}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadFileChunk(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Gives the same XmlNode as the blocking UploadFileChunk.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadFileChunkAsync(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal FileChunk() As Byte, ByVal ChunkHEXCRC As String, ByVal LastChunk As Boolean)
        ' Forwards with userState Nothing, so overlapping chunk completions cannot be told apart
        ' by UserState.
        Me.UploadFileChunkAsync(AuthenticationTicket, UploadHandler, FileChunk, ChunkHEXCRC, LastChunk, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadFileChunkAsync(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal FileChunk() As Byte, ByVal ChunkHEXCRC As String, ByVal LastChunk As Boolean, ByVal userState As Object)
        ' One delegate is cached and shared by every chunk upload on this client.
        If (Me.UploadFileChunkOperationCompleted Is Nothing) Then
            Me.UploadFileChunkOperationCompleted = AddressOf Me.OnUploadFileChunkOperationCompleted
        End If
        ' Passing a distinct userState per chunk, such as its index, lets the completion handler
        ' tell which chunk finished.
        Me.InvokeAsync("UploadFileChunk", New Object() {AuthenticationTicket, UploadHandler, FileChunk, ChunkHEXCRC, LastChunk}, Me.UploadFileChunkOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadFileChunkOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, chunk results and any errors go unseen.
        If (Not (Me.UploadFileChunkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed chunk shows up in Error here rather than as a thrown exception.
            RaiseEvent UploadFileChunkCompleted(Me, New UploadFileChunkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadTiffAsPDF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadTiffAsPDF(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte) As System.Xml.XmlNode
        ' Sends the whole FileContent in one request as Base64 text, so a 30 MB file becomes about
        ' 40 MB of XML; the chunked upload path avoids one oversized message.
        Dim results() As Object = Me.Invoke("UploadTiffAsPDF", New Object() {AuthenticationTicket, Path, FileContent})
        ' The XmlNode reply is returned without inspection.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadTiffAsPDF(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same {ticket, Path, FileContent} order as the blocking call.
        Return Me.BeginInvoke("UploadTiffAsPDF", New Object() {AuthenticationTicket, Path, FileContent}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadTiffAsPDF(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as UploadTiffAsPDF.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadTiffAsPDFAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte)
        ' Forwards with a Nothing userState.
        Me.UploadTiffAsPDFAsync(AuthenticationTicket, Path, FileContent, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadTiffAsPDFAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal userState As Object)
        ' The delegate is created on first use only.
        If (Me.UploadTiffAsPDFOperationCompleted Is Nothing) Then
            Me.UploadTiffAsPDFOperationCompleted = AddressOf Me.OnUploadTiffAsPDFOperationCompleted
        End If
        ' The full byte array goes into the request, as in the blocking call.
        Me.InvokeAsync("UploadTiffAsPDF", New Object() {AuthenticationTicket, Path, FileContent}, Me.UploadTiffAsPDFOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadTiffAsPDFOperationCompleted(ByVal arg As Object)
        ' No subscriber means the reply is dropped.
        If (Not (Me.UploadTiffAsPDFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the XML reply in Results.
            RaiseEvent UploadTiffAsPDFCompleted(Me, New UploadTiffAsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadTiffAsPDFWithHandler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadTiffAsPDFWithHandler(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String) As System.Xml.XmlNode
        ' Unlike UploadTiffAsPDF, this call sends no file bytes; only the handler string names the
        ' content, so the request stays small whatever the file size.
        Dim results() As Object = Me.Invoke("UploadTiffAsPDFWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler})
        ' The reply is returned as raw XML.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadTiffAsPDFWithHandler(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-string order as the blocking call.
        Return Me.BeginInvoke("UploadTiffAsPDFWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadTiffAsPDFWithHandler(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same XmlNode result as UploadTiffAsPDFWithHandler.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadTiffAsPDFWithHandlerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String)
        ' Forwards with userState set to Nothing.
        Me.UploadTiffAsPDFWithHandlerAsync(AuthenticationTicket, Path, UploadHandler, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadTiffAsPDFWithHandlerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal userState As Object)
        ' The delegate is cached on first use.
        If (Me.UploadTiffAsPDFWithHandlerOperationCompleted Is Nothing) Then
            Me.UploadTiffAsPDFWithHandlerOperationCompleted = AddressOf Me.OnUploadTiffAsPDFWithHandlerOperationCompleted
        End If
        ' Path and UploadHandler are both strings, so their order in the array must not be
        ' swapped.
        Me.InvokeAsync("UploadTiffAsPDFWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler}, Me.UploadTiffAsPDFWithHandlerOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadTiffAsPDFWithHandlerOperationCompleted(ByVal arg As Object)
        ' Skips building event args when UploadTiffAsPDFWithHandlerCompleted has no subscribers.
        If (Not (Me.UploadTiffAsPDFWithHandlerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the reply, error flag and user state through unchanged.
            RaiseEvent UploadTiffAsPDFWithHandlerCompleted(Me, New UploadTiffAsPDFWithHandlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocumentWithHandler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocumentWithHandler(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String) As System.Xml.XmlNode
        ' Same shape as UploadTiffAsPDFWithHandler with a different service method name; the
        ' string given to Invoke decides which metadata is used.
        Dim results() As Object = Me.Invoke("UploadDocumentWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler})
        ' The reply is returned as raw XML.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocumentWithHandler(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same {ticket, Path, UploadHandler} order as the blocking call.
        Return Me.BeginInvoke("UploadDocumentWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocumentWithHandler(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same XmlNode result as UploadDocumentWithHandler.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocumentWithHandlerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String)
        ' Forwards with a Nothing userState.
        Me.UploadDocumentWithHandlerAsync(AuthenticationTicket, Path, UploadHandler, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocumentWithHandlerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal userState As Object)
        ' The delegate is created once and reused by every later UploadDocumentWithHandlerAsync
        ' call on this client.
        If (Me.UploadDocumentWithHandlerOperationCompleted Is Nothing) Then
            Me.UploadDocumentWithHandlerOperationCompleted = AddressOf Me.OnUploadDocumentWithHandlerOperationCompleted
        End If
        ' The result arrives later through the completion delegate cached above, not as a return
        ' value.
        Me.InvokeAsync("UploadDocumentWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler}, Me.UploadDocumentWithHandlerOperationCompleted, userState)
    End Sub
    
End Class
