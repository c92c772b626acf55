' Client-side proxy methods that send SOAP requests through the SoapHttpClientProtocol base class
' and return each response body as an XmlNode. Each operation is offered three ways over the same
' wire call: a blocking method built on Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and an event-based Async method built on InvokeAsync. The event-based path runs a
' private On...OperationCompleted handler, which raises the matching Completed event. That path
' relies on per-operation callback fields, filled on first use and then shared by later calls on
' the same instance. A Begin call must be matched by the End call taking the same IAsyncResult to
' get the result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an InvokeAsync call for CreateDocumentUsingTemplate finishes. The base class hands
    ''' over an InvokeCompletedEventArgs typed as Object, which is cast back and rewrapped in the
    ''' operation-specific event args so handlers get a typed result.
    ''' </summary>
    Private Sub OnCreateDocumentUsingTemplateOperationCompleted(ByVal arg As Object)
        ' Not applies to the whole Is test here, because Is binds tighter than Not. The event is
        ' raised only when a handler is attached; with none, the response and any error are
        ' dropped without being seen.
        If (Not (Me.CreateDocumentUsingTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so a failed call
            ' reaches listeners through the Error property instead of as a thrown exception.
            RaiseEvent CreateDocumentUsingTemplateCompleted(Me, New CreateDocumentUsingTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Lock(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Invoke uses the name string to find this method's SoapDocumentMethod attribute and
        ' parameter list, so the string must stay equal to the method name. Array elements are
        ' paired with parameters by position: slot 0 is AuthenticationTicket, slot 1 is Path. The
        ' call blocks until the response arrives, and a SOAP fault comes back as a thrown
        ' SoapException.
        Dim results() As Object = Me.Invoke("Lock", New Object() {AuthenticationTicket, Path})
        ' results holds the return value at index 0, followed by any ByRef values. There are none
        ' here, so the single element is cast back to XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginLock(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later be passed
        ' to EndLock, and callback, when not Nothing, is called once the response is ready.
        Return Me.BeginInvoke("Lock", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndLock(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the call is still running and rethrows any failure of the request, so
        ' Begin-path errors surface here rather than in BeginLock.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LockAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' With Nothing as userState, a LockCompleted handler cannot tell overlapping calls apart
        ' by state. The longer overload lets the caller tag each call.
        Me.LockAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LockAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The delegate is created on first use and kept in the field, so later calls reuse one
        ' SendOrPostCallback instead of allocating a new one each time.
        If (Me.LockOperationCompleted Is Nothing) Then
            Me.LockOperationCompleted = AddressOf Me.OnLockOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response or an error arrives, the base class posts
        ' the cached callback to the synchronization context current at this call, so a UI caller
        ' gets LockCompleted on its own thread. userState is also the key that CancelAsync uses to
        ' cancel this call.
        Me.InvokeAsync("Lock", New Object() {AuthenticationTicket, Path}, Me.LockOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same pattern as the CreateDocumentUsingTemplate handler: typed LockCompletedEventArgs are
    ''' built only when something listens to LockCompleted.
    ''' </summary>
    Private Sub OnLockOperationCompleted(ByVal arg As Object)
        If (Not (Me.LockCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LockCompleted(Me, New LockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UnLock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UnLock(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal force As Boolean) As System.Xml.XmlNode
        ' The array grows to three slots, with force boxed as a Boolean in slot 2. Because values
        ' are matched to parameters by index, the order must follow the method signature exactly.
        Dim results() As Object = Me.Invoke("UnLock", New Object() {AuthenticationTicket, Path, force})
        ' Only slot 0 matters, because the operation returns one XmlNode and takes no ByRef
        ' arguments.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUnLock(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal force As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same three values in the same order as the blocking call. callback and asyncState
        ' are not sent; they stay local to the IAsyncResult.
        Return Me.BeginInvoke("UnLock", New Object() {AuthenticationTicket, Path, force}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUnLock(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes a call started by BeginUnLock. An IAsyncResult from another Begin method would
        ' not match this operation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UnLockAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal force As Boolean)
        ' Forwards with Nothing as userState, keeping force as given.
        Me.UnLockAsync(AuthenticationTicket, Path, force, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnLockAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal force As Boolean, ByVal userState As Object)
        ' The field is checked for Nothing so the handler delegate is built once per client
        ' instance, not once per call.
        If (Me.UnLockOperationCompleted Is Nothing) Then
            Me.UnLockOperationCompleted = AddressOf Me.OnUnLockOperationCompleted
        End If
        ' Results come back only through UnLockCompleted. Nothing is returned from this Sub, and
        ' errors are not thrown to the caller.
        Me.InvokeAsync("UnLock", New Object() {AuthenticationTicket, Path, force}, Me.UnLockOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs through the posted callback after an UnLock request completes, then converts the
    ''' untyped argument.
    ''' </summary>
    Private Sub OnUnLockOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the outcome, including any exception in Error, is silently
        ' discarded.
        If (Not (Me.UnLockCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class results so UnLockCompleted handlers can read the returned node
            ' through their own args type.
            RaiseEvent UnLockCompleted(Me, New UnLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmptyRecycleBin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EmptyRecycleBin(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Only the ticket is sent, so the request wrapper has a single child. The one-element
        ' array is still needed because Invoke always takes an object array.
        Dim results() As Object = Me.Invoke("EmptyRecycleBin", New Object() {AuthenticationTicket})
        ' Cast back to XmlNode; a server that returns no body yields Nothing here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginEmptyRecycleBin(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is carried unchanged into the IAsyncResult's AsyncState, so the callback can
        ' recover caller context.
        Return Me.BeginInvoke("EmptyRecycleBin", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndEmptyRecycleBin(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Call once per BeginEmptyRecycleBin result. The response is read, and any fault thrown,
        ' at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EmptyRecycleBinAsync(ByVal AuthenticationTicket As String)
        ' Convenience overload that forwards with no user state.
        Me.EmptyRecycleBinAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmptyRecycleBinAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' Lazy creation of the shared completion delegate, as for the other operations.
        If (Me.EmptyRecycleBinOperationCompleted Is Nothing) Then
            Me.EmptyRecycleBinOperationCompleted = AddressOf Me.OnEmptyRecycleBinOperationCompleted
        End If
        ' Queues the request and returns. The outcome arrives later through
        ' EmptyRecycleBinCompleted, on the context captured here.
        Me.InvokeAsync("EmptyRecycleBin", New Object() {AuthenticationTicket}, Me.EmptyRecycleBinOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completed call on the captured context and turns it into
    ''' EmptyRecycleBinCompleted.
    ''' </summary>
    Private Sub OnEmptyRecycleBinOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler exists.
        If (Not (Me.EmptyRecycleBinCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when CancelAsync was called with this call's userState before
            ' completion.
            RaiseEvent EmptyRecycleBinCompleted(Me, New EmptyRecycleBinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurgeRecycleBinItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PurgeRecycleBinItem(ByVal AuthenticationTicket As String, ByVal ItemHandler As String) As System.Xml.XmlNode
        ' Two values fill slots 0 and 1, ticket first, then ItemHandler.
        Dim results() As Object = Me.Invoke("PurgeRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler})
        ' The single return value sits at index 0.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginPurgeRecycleBinItem(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order matches the blocking PurgeRecycleBinItem call, so both paths send
        ' identical requests.
        Return Me.BeginInvoke("PurgeRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPurgeRecycleBinItem(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the request begun by BeginPurgeRecycleBinItem ends, then returns its node
        ' or throws its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PurgeRecycleBinItemAsync(ByVal AuthenticationTicket As String, ByVal ItemHandler As String)
        ' Delegates to the three-argument overload with userState Nothing.
        Me.PurgeRecycleBinItemAsync(AuthenticationTicket, ItemHandler, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PurgeRecycleBinItemAsync(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous purge, then reused.
        If (Me.PurgeRecycleBinItemOperationCompleted Is Nothing) Then
            Me.PurgeRecycleBinItemOperationCompleted = AddressOf Me.OnPurgeRecycleBinItemOperationCompleted
        End If
        ' The request is serialized and sent without blocking the caller. Completion goes through
        ' OnPurgeRecycleBinItemOperationCompleted.
        Me.InvokeAsync("PurgeRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler}, Me.PurgeRecycleBinItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base-class completion data for PurgeRecycleBinItemCompleted listeners.
    ''' </summary>
    Private Sub OnPurgeRecycleBinItemOperationCompleted(ByVal arg As Object)
        ' The event-args object is built only when a handler is attached.
        If (Not (Me.PurgeRecycleBinItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is handed over whole; reading the node is left to the event args
            ' type.
            RaiseEvent PurgeRecycleBinItemCompleted(Me, New PurgeRecycleBinItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RestoreRecycleBinItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RestoreRecycleBinItem(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal RestorePath As String) As System.Xml.XmlNode
        ' Three strings in slots 0 to 2: ticket, ItemHandler, RestorePath. Invoke pairs them with
        ' parameters by position, not by name, so reordering the array would send RestorePath
        ' under the ItemHandler element.
        Dim results() As Object = Me.Invoke("RestoreRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler, RestorePath})
        ' The returned node is cast without further checks, as in every operation here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRestoreRecycleBinItem(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal RestorePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the restore request, sending the same three values as the blocking call.
        Return Me.BeginInvoke("RestoreRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler, RestorePath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRestoreRecycleBinItem(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Finishes the call begun by BeginRestoreRecycleBinItem and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RestoreRecycleBinItemAsync(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal RestorePath As String)
        ' Supplies Nothing for userState and forwards all three arguments.
        Me.RestoreRecycleBinItemAsync(AuthenticationTicket, ItemHandler, RestorePath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RestoreRecycleBinItemAsync(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal RestorePath As String, ByVal userState As Object)
        ' First-use creation of the callback delegate for this operation.
        If (Me.RestoreRecycleBinItemOperationCompleted Is Nothing) Then
            Me.RestoreRecycleBinItemOperationCompleted = AddressOf Me.OnRestoreRecycleBinItemOperationCompleted
        End If
        ' Returns immediately. The result is reported through RestoreRecycleBinItemCompleted.
        Me.InvokeAsync("RestoreRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler, RestorePath}, Me.RestoreRecycleBinItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion step for the asynchronous restore; it only forwards data.
    ''' </summary>
    Private Sub OnRestoreRecycleBinItemOperationCompleted(ByVal arg As Object)
        ' The result is discarded when no handler is attached.
        If (Not (Me.RestoreRecycleBinItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied across as received, so callers must check
            ' Error before using the result.
            RaiseEvent RestoreRecycleBinItemCompleted(Me, New RestoreRecycleBinItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRecycleBinContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRecycleBinContent(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' One-argument request: only the ticket is placed in the wrapped body.
        Dim results() As Object = Me.Invoke("GetRecycleBinContent", New Object() {AuthenticationTicket})
        ' The response comes back as a single XmlNode at index 0.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRecycleBinContent(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking variant. The caller keeps the IAsyncResult for EndGetRecycleBinContent.
        Return Me.BeginInvoke("GetRecycleBinContent", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRecycleBinContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits if needed, then returns the node or rethrows the error from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRecycleBinContentAsync(ByVal AuthenticationTicket As String)
        ' Forwards with a Nothing user state.
        Me.GetRecycleBinContentAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRecycleBinContentAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' The delegate is cached in the field after its first creation.
        If (Me.GetRecycleBinContentOperationCompleted Is Nothing) Then
            Me.GetRecycleBinContentOperationCompleted = AddressOf Me.OnGetRecycleBinContentOperationCompleted
        End If
        ' Queues the call. The callback runs on the context captured here.
        Me.InvokeAsync("GetRecycleBinContent", New Object() {AuthenticationTicket}, Me.GetRecycleBinContentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion argument into GetRecycleBinContentCompleted.
    ''' </summary>
    Private Sub OnGetRecycleBinContentOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.GetRecycleBinContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class results in the operation's own event args type.
            RaiseEvent GetRecycleBinContentCompleted(Me, New GetRecycleBinContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeleteLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeleteLog(ByVal AuthenticationTicket As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal PathFilter As String) As System.Xml.XmlNode
        ' StartDate and EndDate are boxed into slots 1 and 2 and written as XML dateTime text, so
        ' their DateTimeKind decides whether a UTC marker or offset is written. Nothing here
        ' checks that StartDate precedes EndDate.
        Dim results() As Object = Me.Invoke("GetDeleteLog", New Object() {AuthenticationTicket, StartDate, EndDate, PathFilter})
        ' Index 0 holds the single returned node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDeleteLog(ByVal AuthenticationTicket As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal PathFilter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four values in the same order, so the Begin path sends an identical body.
        Return Me.BeginInvoke("GetDeleteLog", New Object() {AuthenticationTicket, StartDate, EndDate, PathFilter}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDeleteLog(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the request begun by BeginGetDeleteLog.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDeleteLogAsync(ByVal AuthenticationTicket As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal PathFilter As String)
        ' Forwards all four arguments with userState Nothing.
        Me.GetDeleteLogAsync(AuthenticationTicket, StartDate, EndDate, PathFilter, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDeleteLogAsync(ByVal AuthenticationTicket As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal PathFilter As String, ByVal userState As Object)
        ' The completion delegate is built once and then reused for every later GetDeleteLogAsync
        ' call.
        If (Me.GetDeleteLogOperationCompleted Is Nothing) Then
            Me.GetDeleteLogOperationCompleted = AddressOf Me.OnGetDeleteLogOperationCompleted
        End If
        ' Sends the four arguments without blocking. The outcome arrives through
        ' GetDeleteLogCompleted.
        Me.InvokeAsync("GetDeleteLog", New Object() {AuthenticationTicket, StartDate, EndDate, PathFilter}, Me.GetDeleteLogOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion step for the asynchronous delete-log query.
    ''' </summary>
    Private Sub OnGetDeleteLogOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is subscribed.
        If (Not (Me.GetDeleteLogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The base-class results are passed through unchanged into the typed args.
            RaiseEvent GetDeleteLogCompleted(Me, New GetDeleteLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolderCatalog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolderCatalog(ByVal AuthenticationTicket As String, ByVal folderPath As String) As System.Xml.XmlNode
        ' Two values: ticket in slot 0, folderPath in slot 1.
        Dim results() As Object = Me.Invoke("GetFolderCatalog", New Object() {AuthenticationTicket, folderPath})
        ' Cast to XmlNode, as for every operation in this class.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFolderCatalog(ByVal AuthenticationTicket As String, ByVal folderPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the call. The IAsyncResult must go to EndGetFolderCatalog.
        Return Me.BeginInvoke("GetFolderCatalog", New Object() {AuthenticationTicket, folderPath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetFolderCatalog(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke blocks until the response is in, then yields the results array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFolderCatalogAsync(ByVal AuthenticationTicket As String, ByVal folderPath As String)
        ' Shorter overload that passes Nothing as the state object.
        Me.GetFolderCatalogAsync(AuthenticationTicket, folderPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFolderCatalogAsync(ByVal AuthenticationTicket As String, ByVal folderPath As String, ByVal userState As Object)
        ' The callback field is set on the first asynchronous call only.
        If (Me.GetFolderCatalogOperationCompleted Is Nothing) Then
            Me.GetFolderCatalogOperationCompleted = AddressOf Me.OnGetFolderCatalogOperationCompleted
        End If
        ' The call is queued, and the result arrives later through GetFolderCatalogCompleted.
        Me.InvokeAsync("GetFolderCatalog", New Object() {AuthenticationTicket, folderPath}, Me.GetFolderCatalogOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished call and turns it into GetFolderCatalogCompleted.
    ''' </summary>
    Private Sub OnGetFolderCatalogOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.GetFolderCatalogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState flow through unchanged.
            RaiseEvent GetFolderCatalogCompleted(Me, New GetFolderCatalogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getApplicationParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getApplicationParameters(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Here the name string starts with a lowercase letter, matching the method name. Invoke's
        ' lookup by name needs the two to agree.
        Dim results() As Object = Me.Invoke("getApplicationParameters", New Object() {AuthenticationTicket})
        ' Index 0 carries the single returned node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BegingetApplicationParameters(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin prefix is joined directly to the lowercase name. The string passed to
        ' BeginInvoke is still the plain method name.
        Return Me.BeginInvoke("getApplicationParameters", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndgetApplicationParameters(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pairs with BegingetApplicationParameters and rethrows any error from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getApplicationParametersAsync(ByVal AuthenticationTicket As String)
        ' Forwards with Nothing as userState.
        Me.getApplicationParametersAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getApplicationParametersAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' Lazy one-time creation of the callback delegate.
        If (Me.getApplicationParametersOperationCompleted Is Nothing) Then
            Me.getApplicationParametersOperationCompleted = AddressOf Me.OngetApplicationParametersOperationCompleted
        End If
        ' Queues the request. Completion goes through
        ' OngetApplicationParametersOperationCompleted.
        Me.InvokeAsync("getApplicationParameters", New Object() {AuthenticationTicket}, Me.getApplicationParametersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion step for getApplicationParameters.
    ''' </summary>
    Private Sub OngetApplicationParametersOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.getApplicationParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the base-class completion data.
            RaiseEvent getApplicationParametersCompleted(Me, New getApplicationParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String) As System.Xml.XmlNode
        ' Five values in fixed order: slot 0 is the ticket, 1 DomainName, 2 Anonymous, 3 Hidden, 4
        ' WelcomeMessage. Both flags are Booleans, so swapping Anonymous and Hidden in the array
        ' would still compile but send each flag under the other's element.
        Dim results() As Object = Me.Invoke("CreateDomain", New Object() {AuthenticationTicket, DomainName, Anonymous, Hidden, WelcomeMessage})
        ' Only the single return value at index 0 is read.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must match the blocking call slot for slot. Callback and state stay local.
        Return Me.BeginInvoke("CreateDomain", New Object() {AuthenticationTicket, DomainName, Anonymous, Hidden, WelcomeMessage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Finishes the call begun by BeginCreateDomain, returning its node or rethrowing its
        ' error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String)
        ' Passes all five arguments on, adding Nothing as userState.
        Me.CreateDomainAsync(AuthenticationTicket, DomainName, Anonymous, Hidden, WelcomeMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal userState As Object)
        ' The completion delegate is created once per instance.
        If (Me.CreateDomainOperationCompleted Is Nothing) Then
            Me.CreateDomainOperationCompleted = AddressOf Me.OnCreateDomainOperationCompleted
        End If
        ' Sends the request without blocking. The outcome arrives through CreateDomainCompleted.
        Me.InvokeAsync("CreateDomain", New Object() {AuthenticationTicket, DomainName, Anonymous, Hidden, WelcomeMessage}, Me.CreateDomainOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion step for the asynchronous domain creation.
    ''' </summary>
    Private Sub OnCreateDomainOperationCompleted(ByVal arg As Object)
        ' Raised only for subscribers; otherwise any error goes unobserved.
        If (Not (Me.CreateDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class values in CreateDomainCompletedEventArgs unchanged.
            RaiseEvent CreateDomainCompleted(Me, New CreateDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Two values: ticket in slot 0, DomainName in slot 1.
        Dim results() As Object = Me.Invoke("DeleteDomain", New Object() {AuthenticationTicket, DomainName})
        ' The returned node is cast from index 0.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the same two-slot body as the blocking call.
        Return Me.BeginInvoke("DeleteDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks if the call is unfinished, then returns the results or throws.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Forwards to the overload that also takes a state object, passing Nothing.
        Me.DeleteDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
End Class
