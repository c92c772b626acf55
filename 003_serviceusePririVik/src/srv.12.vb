' Client-side SOAP proxy methods that send folder and document operations to a remote web service
' over HTTP: paged listings, move, copy, downloads, download info and URL creation. Most remote
' operations here come in three forms: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based form through InvokeAsync whose completion handler
' raises a typed Completed event. Arguments are packed into an object array in the order the
' service expects, and element 0 of the result array is cast to an XmlNode or a byte array. The
' event-based form relies on per-operation callback fields that are created on first use and then
' reused. A Begin call is finished by passing the IAsyncResult it returned to the matching End
' call.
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
    Public Overloads Sub GetDocuments1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The callback delegate is created only on the first event-based call and cached in the
        ' field, so later calls reuse the same SendOrPostCallback instead of binding a new one
        ' each time.
        If (Me.GetDocuments1OperationCompleted Is Nothing) Then
            Me.GetDocuments1OperationCompleted = AddressOf Me.OnGetDocuments1OperationCompleted
        End If
        ' InvokeAsync returns at once while the request runs in the background; userState travels
        ' through to the completed event args, so a caller can tell overlapping calls apart or
        ' cancel one with CancelAsync(userState).
        Me.InvokeAsync("GetDocuments1", New Object() {AuthenticationTicket, Path}, Me.GetDocuments1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback given to InvokeAsync; arg is the InvokeCompletedEventArgs built by the
    ''' base protocol, holding the result array, any error, the cancelled flag and the caller's
    ''' userState.
    ''' </summary>
    Private Sub OnGetDocuments1OperationCompleted(ByVal arg As Object)
        ' GetDocuments1CompletedEvent is the hidden backing field VB creates for the
        ' GetDocuments1Completed event; it is Nothing while no handler is attached, and this check
        ' skips building event args that no one would receive.
        If (Not (Me.GetDocuments1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error and Cancelled are passed on unchanged, so the event is raised for
            ' failed and cancelled calls too, and handlers need to check Error and Cancelled
            ' before relying on Results.
            RaiseEvent GetDocuments1Completed(Me, New GetDocuments1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFoldersByPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFoldersByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal PageNumber As Integer) As System.Xml.XmlNode
        ' Invoke blocks until the SOAP response arrives; it binds array items to the method's
        ' parameters by position, so this order must match the parameter list. A SOAP fault or
        ' transport failure surfaces as an exception thrown from here.
        Dim results() As Object = Me.Invoke("GetFoldersByPage", New Object() {AuthenticationTicket, Path, FolderFilter, PageNumber})
        ' Element 0 of the result array holds the operation's return value; the cast relies on the
        ' response for this operation deserializing to an XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFoldersByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal PageNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking; callback runs when it finishes, and asyncState
        ' is exposed on the returned IAsyncResult for the callback to read.
        Return Me.BeginInvoke("GetFoldersByPage", New Object() {AuthenticationTicket, Path, FolderFilter, PageNumber}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetFoldersByPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits for the call started by BeginGetFoldersByPage if it has not yet
        ' finished, then returns the deserialized results or rethrows the error that the request
        ' hit.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFoldersByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal PageNumber As Integer)
        ' Passes Nothing as userState, so completions of calls made through this overload carry no
        ' value that tells them apart in the completed event.
        Me.GetFoldersByPageAsync(AuthenticationTicket, Path, FolderFilter, PageNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFoldersByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal PageNumber As Integer, ByVal userState As Object)
        ' Binding the completion handler lazily keeps one delegate per operation for the life of
        ' this proxy instance.
        If (Me.GetFoldersByPageOperationCompleted Is Nothing) Then
            Me.GetFoldersByPageOperationCompleted = AddressOf Me.OnGetFoldersByPageOperationCompleted
        End If
        ' PageNumber is sent as given with no range check here, so which page numbers are valid,
        ' including the first one, is decided by the service.
        Me.InvokeAsync("GetFoldersByPage", New Object() {AuthenticationTicket, Path, FolderFilter, PageNumber}, Me.GetFoldersByPageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFoldersByPageOperationCompleted(ByVal arg As Object)
        ' Raising the event only when a handler exists keeps a completed call with no listeners
        ' from doing any further work.
        If (Not (Me.GetFoldersByPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the same result array that the synchronous form reads element 0
            ' from.
            RaiseEvent GetFoldersByPageCompleted(Me, New GetFoldersByPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentsByPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentsByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer) As System.Xml.XmlNode
        ' DocumentFilter takes the third slot, where GetFoldersByPage sends FolderFilter; the
        ' array position is what places it in the wrapped request.
        Dim results() As Object = Me.Invoke("GetDocumentsByPage", New Object() {AuthenticationTicket, Path, DocumentFilter, PageNumber})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentsByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking counterpart of GetDocumentsByPage; its IAsyncResult must be handed to
        ' EndGetDocumentsByPage to obtain the XmlNode or the error.
        Return Me.BeginInvoke("GetDocumentsByPage", New Object() {AuthenticationTicket, Path, DocumentFilter, PageNumber}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentsByPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A result arrives only after EndInvoke has succeeded; a faulted call throws before this
        ' cast runs.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentsByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer)
        ' Short form with Nothing as userState; it funnels into the full overload so both share
        ' the same cached callback.
        Me.GetDocumentsByPageAsync(AuthenticationTicket, Path, DocumentFilter, PageNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentsByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer, ByVal userState As Object)
        If (Me.GetDocumentsByPageOperationCompleted Is Nothing) Then
            ' Bound once, then reused by every later GetDocumentsByPageAsync call on this
            ' instance.
            Me.GetDocumentsByPageOperationCompleted = AddressOf Me.OnGetDocumentsByPageOperationCompleted
        End If
        ' The argument array mirrors the synchronous call, so the request body is identical
        ' whichever form is used.
        Me.InvokeAsync("GetDocumentsByPage", New Object() {AuthenticationTicket, Path, DocumentFilter, PageNumber}, Me.GetDocumentsByPageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentsByPageOperationCompleted(ByVal arg As Object)
        ' Checks the backing field of the GetDocumentsByPageCompleted event so args are built only
        ' when someone listens.
        If (Not (Me.GetDocumentsByPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentsByPageCompleted(Me, New GetDocumentsByPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFoldersAndDocumentsByPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFoldersAndDocumentsByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer) As System.Xml.XmlNode
        ' Five arguments go out with FolderFilter before DocumentFilter; since binding is
        ' positional, swapping them here would send each filter in the other's place.
        Dim results() As Object = Me.Invoke("GetFoldersAndDocumentsByPage", New Object() {AuthenticationTicket, Path, FolderFilter, DocumentFilter, PageNumber})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFoldersAndDocumentsByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five arguments in the same order as the blocking form, followed by the callback and
        ' state used by the Begin/End pattern.
        Return Me.BeginInvoke("GetFoldersAndDocumentsByPage", New Object() {AuthenticationTicket, Path, FolderFilter, DocumentFilter, PageNumber}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetFoldersAndDocumentsByPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the XmlNode reply that carries both folders and documents for the requested
        ' page.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFoldersAndDocumentsByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer)
        ' Forwards with Nothing as userState to the full overload below.
        Me.GetFoldersAndDocumentsByPageAsync(AuthenticationTicket, Path, FolderFilter, DocumentFilter, PageNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFoldersAndDocumentsByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer, ByVal userState As Object)
        If (Me.GetFoldersAndDocumentsByPageOperationCompleted Is Nothing) Then
            Me.GetFoldersAndDocumentsByPageOperationCompleted = AddressOf Me.OnGetFoldersAndDocumentsByPageOperationCompleted
        End If
        ' The callback field set just above is passed on, so completion is routed to
        ' OnGetFoldersAndDocumentsByPageOperationCompleted.
        Me.InvokeAsync("GetFoldersAndDocumentsByPage", New Object() {AuthenticationTicket, Path, FolderFilter, DocumentFilter, PageNumber}, Me.GetFoldersAndDocumentsByPageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFoldersAndDocumentsByPageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFoldersAndDocumentsByPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The original userState is handed back so a caller with several paged requests in
            ' flight can match each reply to its page.
            RaiseEvent GetFoldersAndDocumentsByPageCompleted(Me, New GetFoldersAndDocumentsByPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Move", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Move(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String) As System.Xml.XmlNode
        ' Source then destination is the order the service reads; the reply comes back as a raw
        ' XmlNode for the caller to inspect, and only SOAP faults and transport errors become
        ' exceptions here.
        Dim results() As Object = Me.Invoke("Move", New Object() {AuthenticationTicket, SourcePath, DestinationPath})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginMove(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the move without blocking; the outcome is available only through EndMove with the
        ' returned IAsyncResult.
        Return Me.BeginInvoke("Move", New Object() {AuthenticationTicket, SourcePath, DestinationPath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndMove(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke rethrows any failure of the move, so callers should expect exceptions here
        ' rather than at BeginMove.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub MoveAsync(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String)
        ' Uses Nothing as userState; the MoveCompleted handler then cannot tell this call from
        ' another moveAsync call made the same way.
        Me.MoveAsync(AuthenticationTicket, SourcePath, DestinationPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveAsync(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String, ByVal userState As Object)
        If (Me.MoveOperationCompleted Is Nothing) Then
            Me.MoveOperationCompleted = AddressOf Me.OnMoveOperationCompleted
        End If
        ' Arguments match the blocking Move exactly, including source-before-destination order.
        Me.InvokeAsync("Move", New Object() {AuthenticationTicket, SourcePath, DestinationPath}, Me.MoveOperationCompleted, userState)
    End Sub
    
    Private Sub OnMoveOperationCompleted(ByVal arg As Object)
        ' Skips raising MoveCompleted when no handler is attached, so the reply of an unobserved
        ' move is discarded.
        If (Not (Me.MoveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MoveCompleted(Me, New MoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Copy", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Copy(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String) As System.Xml.XmlNode
        ' Copy uses the same argument layout as Move, source path first and destination second,
        ' and returns the service's XmlNode reply.
        Dim results() As Object = Me.Invoke("Copy", New Object() {AuthenticationTicket, SourcePath, DestinationPath})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCopy(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking copy; pair with EndCopy on the returned IAsyncResult.
        Return Me.BeginInvoke("Copy", New Object() {AuthenticationTicket, SourcePath, DestinationPath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCopy(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CopyAsync(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String)
        ' Short overload with Nothing as userState, routed to the full CopyAsync below.
        Me.CopyAsync(AuthenticationTicket, SourcePath, DestinationPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CopyAsync(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String, ByVal userState As Object)
        If (Me.CopyOperationCompleted Is Nothing) Then
            Me.CopyOperationCompleted = AddressOf Me.OnCopyOperationCompleted
        End If
        ' Dispatches the copy in the background; the cached delegate leads to
        ' OnCopyOperationCompleted when the reply or an error arrives.
        Me.InvokeAsync("Copy", New Object() {AuthenticationTicket, SourcePath, DestinationPath}, Me.CopyOperationCompleted, userState)
    End Sub
    
    Private Sub OnCopyOperationCompleted(ByVal arg As Object)
        If (Not (Me.CopyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded unchanged so CopyCompleted handlers can detect a
            ' failed or cancelled copy.
            RaiseEvent CopyCompleted(Me, New CopyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadZip", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DownloadZip(ByVal AuthenticationTicket As String, ByVal Paths As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Paths is a single string rather than an array, so however several paths are combined
        ' inside it is agreed between the caller and the service.
        Dim results() As Object = Me.Invoke("DownloadZip", New Object() {AuthenticationTicket, Paths})
        ' The return element is declared base64Binary, so the serializer decodes the base64 text
        ' into this array and the whole payload is held in memory at once.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Function BeginDownloadZip(ByVal AuthenticationTicket As String, ByVal Paths As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking download; the bytes are obtained only through EndDownloadZip.
        Return Me.BeginInvoke("DownloadZip", New Object() {AuthenticationTicket, Paths}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDownloadZip(ByVal asyncResult As System.IAsyncResult) As Byte()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form; the decoded bytes sit in element 0 of the results.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub DownloadZipAsync(ByVal AuthenticationTicket As String, ByVal Paths As String)
        ' Forwards with Nothing as userState.
        Me.DownloadZipAsync(AuthenticationTicket, Paths, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadZipAsync(ByVal AuthenticationTicket As String, ByVal Paths As String, ByVal userState As Object)
        If (Me.DownloadZipOperationCompleted Is Nothing) Then
            Me.DownloadZipOperationCompleted = AddressOf Me.OnDownloadZipOperationCompleted
        End If
        ' The byte payload is delivered to the DownloadZipCompleted handler through the result
        ' array wrapped in its event args.
        Me.InvokeAsync("DownloadZip", New Object() {AuthenticationTicket, Paths}, Me.DownloadZipOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownloadZipOperationCompleted(ByVal arg As Object)
        If (Not (Me.DownloadZipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Large downloads arrive here in one piece, since the result array already holds the
            ' fully decoded bytes.
            RaiseEvent DownloadZipCompleted(Me, New DownloadZipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DownloadDocument(ByVal AuthenticationTicket As String, ByVal Path As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Fetches one document's content by path; like DownloadZip, the base64 response is decoded
        ' into a byte array.
        Dim results() As Object = Me.Invoke("DownloadDocument", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Function BeginDownloadDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of DownloadDocument; finish it with EndDownloadDocument on the returned
        ' IAsyncResult.
        Return Me.BeginInvoke("DownloadDocument", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDownloadDocument(ByVal asyncResult As System.IAsyncResult) As Byte()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any fault from the download is rethrown by EndInvoke before this cast is reached.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub DownloadDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Nothing as userState; the completed event cannot then separate this download from others
        ' started the same way.
        Me.DownloadDocumentAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.DownloadDocumentOperationCompleted Is Nothing) Then
            Me.DownloadDocumentOperationCompleted = AddressOf Me.OnDownloadDocumentOperationCompleted
        End If
        ' The same two arguments as the blocking DownloadDocument, in the same order.
        Me.InvokeAsync("DownloadDocument", New Object() {AuthenticationTicket, Path}, Me.DownloadDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownloadDocumentOperationCompleted(ByVal arg As Object)
        If (Not (Me.DownloadDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with the decoded document bytes inside the wrapped result array.
            RaiseEvent DownloadDocumentCompleted(Me, New DownloadDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadDocumentVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DownloadDocumentVersion(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' VersionNumber is sent as an Integer third argument with no check here; which numbers
        ' exist for a document is up to the service.
        Dim results() As Object = Me.Invoke("DownloadDocumentVersion", New Object() {AuthenticationTicket, Path, VersionNumber})
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Function BeginDownloadDocumentVersion(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form; EndDownloadDocumentVersion returns the bytes or rethrows the error.
        Return Me.BeginInvoke("DownloadDocumentVersion", New Object() {AuthenticationTicket, Path, VersionNumber}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDownloadDocumentVersion(ByVal asyncResult As System.IAsyncResult) As Byte()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub DownloadDocumentVersionAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer)
        ' Forwards with Nothing as userState to the overload that takes it.
        Me.DownloadDocumentVersionAsync(AuthenticationTicket, Path, VersionNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadDocumentVersionAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal userState As Object)
        If (Me.DownloadDocumentVersionOperationCompleted Is Nothing) Then
            Me.DownloadDocumentVersionOperationCompleted = AddressOf Me.OnDownloadDocumentVersionOperationCompleted
        End If
        ' Path and VersionNumber keep the same positions as in the blocking call.
        Me.InvokeAsync("DownloadDocumentVersion", New Object() {AuthenticationTicket, Path, VersionNumber}, Me.DownloadDocumentVersionOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownloadDocumentVersionOperationCompleted(ByVal arg As Object)
        If (Not (Me.DownloadDocumentVersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the version's bytes along with Error and Cancelled, which should be
            ' checked first.
            RaiseEvent DownloadDocumentVersionCompleted(Me, New DownloadDocumentVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDownloadInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDownloadInfo(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Returns an XmlNode describing a download for the given path rather than the file content
        ' itself, which the Download methods return as bytes.
        Dim results() As Object = Me.Invoke("GetDownloadInfo", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDownloadInfo(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of GetDownloadInfo; end it with EndGetDownloadInfo.
        Return Me.BeginInvoke("GetDownloadInfo", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDownloadInfo(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDownloadInfoAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Short overload with Nothing as userState.
        Me.GetDownloadInfoAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDownloadInfoAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.GetDownloadInfoOperationCompleted Is Nothing) Then
            Me.GetDownloadInfoOperationCompleted = AddressOf Me.OnGetDownloadInfoOperationCompleted
        End If
        ' Routes completion to OnGetDownloadInfoOperationCompleted through the callback cached
        ' above.
        Me.InvokeAsync("GetDownloadInfo", New Object() {AuthenticationTicket, Path}, Me.GetDownloadInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDownloadInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDownloadInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the info XmlNode result together with error, cancel flag and userState for
            ' GetDownloadInfoCompleted handlers.
            RaiseEvent GetDownloadInfoCompleted(Me, New GetDownloadInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateURL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateURL(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AddressURL As String) As System.Xml.XmlNode
        ' Path comes before AddressURL in the argument array, and the service's XmlNode reply is
        ' returned unchanged.
        Dim results() As Object = Me.Invoke("CreateURL", New Object() {AuthenticationTicket, Path, AddressURL})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateURL(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AddressURL As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of CreateURL; the reply is read through EndCreateURL with the returned
        ' IAsyncResult.
        Return Me.BeginInvoke("CreateURL", New Object() {AuthenticationTicket, Path, AddressURL}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateURL(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateURLAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AddressURL As String)
        ' Forwards with Nothing as userState.
        Me.CreateURLAsync(AuthenticationTicket, Path, AddressURL, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateURLAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AddressURL As String, ByVal userState As Object)
        ' As with the other operations, the completion delegate is bound only on the first call.
        If (Me.CreateURLOperationCompleted Is Nothing) Then
            Me.CreateURLOperationCompleted = AddressOf Me.OnCreateURLOperationCompleted
        End If
        ' Starts the request in the background; its completion is delivered through the cached
        ' CreateURLOperationCompleted callback along with userState.
        Me.InvokeAsync("CreateURL", New Object() {AuthenticationTicket, Path, AddressURL}, Me.CreateURLOperationCompleted, userState)
    End Sub
    
End Class
