' Wraps remote SOAP document operations (importance, retention, keywords, access lists, existence
' checks, document listing, subscriptions and favorites) as client methods on the proxy base
' class. Each operation is reachable in up to three styles: a blocking call through Invoke, a
' Begin/End pair built on BeginInvoke and EndInvoke, and an event-based Async overload that hands
' a cached completion delegate to InvokeAsync and later raises a matching Completed event. All
' styles of one operation pass the same operation name and the same ordered argument array, so the
' name must match a client method carrying the SOAP attribute and the array order must match that
' method's parameters. Every operation here returns the server's reply as a raw XmlNode, and
' parsing is left to the caller.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub SetDocumentImportanceAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Importance As Short, ByVal userState As Object)
        ' The completion delegate is created once and kept in a field so later calls reuse it. It
        ' must be assigned before InvokeAsync runs, because InvokeAsync receives the field's value
        ' as an argument and would otherwise get Nothing.
        If (Me.SetDocumentImportanceOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions always route back through this
            ' proxy object's handler.
            Me.SetDocumentImportanceOperationCompleted = AddressOf Me.OnSetDocumentImportanceOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the base class calls the cached
        ' delegate with an InvokeCompletedEventArgs, posted through the synchronization context
        ' captured at this call, so a UI caller gets its event on its own thread. userState is the
        ' key the base class uses to track and cancel this call, so overlapping calls should each
        ' pass a distinct object.
        Me.InvokeAsync("SetDocumentImportance", New Object() {AuthenticationTicket, Path, Importance}, Me.SetDocumentImportanceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped callback from the base class to the typed SetDocumentImportanceCompleted
    ''' event. The cast below relies on arg being the InvokeCompletedEventArgs that InvokeAsync
    ''' supplies.
    ''' </summary>
    Private Sub OnSetDocumentImportanceOperationCompleted(ByVal arg As Object)
        ' Building the event args is skipped when no handler is attached, so a call started with
        ' no subscriber has its reply and any error discarded without notice.
        If (Not (Me.SetDocumentImportanceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. On a failed or
            ' cancelled call, Error or Cancelled carries the outcome in place of a usable reply
            ' node.
            RaiseEvent SetDocumentImportanceCompleted(Me, New SetDocumentImportanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDocumentRetention", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDocumentRetention(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal RetentionStatus As Short, ByVal RetainUntil As Date) As System.Xml.XmlNode
        ' Invoke blocks until the reply arrives and looks up this method's SOAP attribute by the
        ' name string, so the string must equal the method name. RetainUntil is serialized as a
        ' date-time element and RetentionStatus as a short. A SOAP fault or transport failure
        ' surfaces as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("SetDocumentRetention", New Object() {AuthenticationTicket, Path, RetentionStatus, RetainUntil})
        ' Invoke returns the return value first, followed by any out values. This operation has no
        ' out parameters, so index 0 is the whole reply.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetDocumentRetention(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal RetentionStatus As Short, ByVal RetainUntil As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same name and argument order as the blocking call. The callback runs when the
        ' reply arrives, and the returned IAsyncResult must then be passed to
        ' EndSetDocumentRetention to collect the reply or its error.
        Return Me.BeginInvoke("SetDocumentRetention", New Object() {AuthenticationTicket, Path, RetentionStatus, RetainUntil}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetDocumentRetention(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the call is still running and rethrows any fault raised while it ran,
        ' so an error from the Begin call first appears here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply sits at index 0, the same layout the blocking SetDocumentRetention reads.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDocumentRetentionAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal RetentionStatus As Short, ByVal RetainUntil As Date)
        ' Convenience overload: it passes Nothing as userState, so only one such call should be
        ' outstanding at a time.
        Me.SetDocumentRetentionAsync(AuthenticationTicket, Path, RetentionStatus, RetainUntil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDocumentRetentionAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal RetentionStatus As Short, ByVal RetainUntil As Date, ByVal userState As Object)
        ' The retention operation keeps its own delegate field, so a completion here never raises
        ' another operation's event.
        If (Me.SetDocumentRetentionOperationCompleted Is Nothing) Then
            Me.SetDocumentRetentionOperationCompleted = AddressOf Me.OnSetDocumentRetentionOperationCompleted
        End If
        ' Sends the argument array in the same order as the blocking call. The date travels by
        ' value inside the array.
        Me.InvokeAsync("SetDocumentRetention", New Object() {AuthenticationTicket, Path, RetentionStatus, RetainUntil}, Me.SetDocumentRetentionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetDocumentRetentionCompleted with the outcome that InvokeAsync posted.
    ''' </summary>
    Private Sub OnSetDocumentRetentionOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the completion is dropped, including any error from the server.
        If (Not (Me.SetDocumentRetentionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the raw results array; the reply node sits at index 0
            ' of it.
            RaiseEvent SetDocumentRetentionCompleted(Me, New SetDocumentRetentionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentKeywords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentKeywords(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Keywords As String) As System.Xml.XmlNode
        ' With Wrapped style, each argument becomes a child element named after its parameter,
        ' inside a wrapper element named after the operation. Keywords travels as one string, so
        ' any separators it contains reach the server unchanged.
        Dim results() As Object = Me.Invoke("UpdateDocumentKeywords", New Object() {AuthenticationTicket, Path, Keywords})
        ' Index 0 holds the returned node; a fault would have thrown before this line.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDocumentKeywords(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Keywords As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the keyword update. The state object given here comes back on the
        ' IAsyncResult, so the callback can find its context.
        Return Me.BeginInvoke("UpdateDocumentKeywords", New Object() {AuthenticationTicket, Path, Keywords}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDocumentKeywords(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult that BeginUpdateDocumentKeywords returned; EndInvoke uses
        ' it to find the pending call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentKeywordsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Keywords As String)
        ' Passes Nothing as userState, which is the tracking key for the call.
        Me.UpdateDocumentKeywordsAsync(AuthenticationTicket, Path, Keywords, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentKeywordsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Keywords As String, ByVal userState As Object)
        ' Lazily creates the keyword-update completion delegate on first use and reuses it on
        ' every later call.
        If (Me.UpdateDocumentKeywordsOperationCompleted Is Nothing) Then
            Me.UpdateDocumentKeywordsOperationCompleted = AddressOf Me.OnUpdateDocumentKeywordsOperationCompleted
        End If
        ' Starts the request without blocking, and the reply is reported through
        ' UpdateDocumentKeywordsCompleted.
        Me.InvokeAsync("UpdateDocumentKeywords", New Object() {AuthenticationTicket, Path, Keywords}, Me.UpdateDocumentKeywordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDocumentKeywordsOperationCompleted(ByVal arg As Object)
        ' No event args are built unless something listens for UpdateDocumentKeywordsCompleted.
        If (Not (Me.UpdateDocumentKeywordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the four base-class outcome values into the typed args for this operation.
            RaiseEvent UpdateDocumentKeywordsCompleted(Me, New UpdateDocumentKeywordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAccessList(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends only the ticket and path. The access list comes back as XML inside the reply node,
        ' and the caller must read it from there.
        Dim results() As Object = Me.Invoke("GetAccessList", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetAccessList(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns immediately; the access-list reply is collected by EndGetAccessList.
        Return Me.BeginInvoke("GetAccessList", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAccessList(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the GetAccessList call finishes and rethrows its fault, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' userState defaults to Nothing.
        Me.GetAccessListAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Caches the access-list completion delegate once per proxy instance.
        If (Me.GetAccessListOperationCompleted Is Nothing) Then
            Me.GetAccessListOperationCompleted = AddressOf Me.OnGetAccessListOperationCompleted
        End If
        ' The argument array has the same two entries as the blocking call.
        Me.InvokeAsync("GetAccessList", New Object() {AuthenticationTicket, Path}, Me.GetAccessListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAccessListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAccessListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw results and the outcome flags to GetAccessListCompleted handlers.
            RaiseEvent GetAccessListCompleted(Me, New GetAccessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccessListHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAccessListHistory(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Takes the same ticket and path pair as GetAccessList but targets its own operation name,
        ' so the two replies come from separate server operations.
        Dim results() As Object = Me.Invoke("GetAccessListHistory", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetAccessListHistory(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the history query, sharing the blocking call's name and argument order.
        Return Me.BeginInvoke("GetAccessListHistory", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAccessListHistory(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' The history reply node is read from index 0 once EndInvoke returns.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAccessListHistoryAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards to the userState overload with Nothing.
        Me.GetAccessListHistoryAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAccessListHistoryAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The history query uses its own delegate field, kept apart from GetAccessList's.
        If (Me.GetAccessListHistoryOperationCompleted Is Nothing) Then
            Me.GetAccessListHistoryOperationCompleted = AddressOf Me.OnGetAccessListHistoryOperationCompleted
        End If
        ' Non-blocking history request whose outcome arrives through
        ' GetAccessListHistoryCompleted.
        Me.InvokeAsync("GetAccessListHistory", New Object() {AuthenticationTicket, Path}, Me.GetAccessListHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAccessListHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAccessListHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the history outcome unchanged to subscribers.
            RaiseEvent GetAccessListHistoryCompleted(Me, New GetAccessListHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAccessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetAccessList(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AccessListXML As String, ByVal ApplyToTree As Boolean) As System.Xml.XmlNode
        ' AccessListXML is sent as a plain string, so the serializer escapes its markup as text
        ' instead of embedding it as XML elements. ApplyToTree is sent as a boolean element after
        ' it, matching the parameter order.
        Dim results() As Object = Me.Invoke("SetAccessList", New Object() {AuthenticationTicket, Path, AccessListXML, ApplyToTree})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetAccessList(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AccessListXML As String, ByVal ApplyToTree As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps the four-argument order of the blocking SetAccessList; reordering the entries
        ' would send each value under the wrong parameter.
        Return Me.BeginInvoke("SetAccessList", New Object() {AuthenticationTicket, Path, AccessListXML, ApplyToTree}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetAccessList(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes the access-list update and rethrows any server fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AccessListXML As String, ByVal ApplyToTree As Boolean)
        ' Passes Nothing as userState to the five-argument overload.
        Me.SetAccessListAsync(AuthenticationTicket, Path, AccessListXML, ApplyToTree, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AccessListXML As String, ByVal ApplyToTree As Boolean, ByVal userState As Object)
        ' One completion delegate is shared by every SetAccessListAsync call on this instance.
        If (Me.SetAccessListOperationCompleted Is Nothing) Then
            Me.SetAccessListOperationCompleted = AddressOf Me.OnSetAccessListOperationCompleted
        End If
        ' The access-list string and flag are sent as given; the server's reply is delivered
        ' through SetAccessListCompleted.
        Me.InvokeAsync("SetAccessList", New Object() {AuthenticationTicket, Path, AccessListXML, ApplyToTree}, Me.SetAccessListOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAccessListOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetAccessListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the raw results array; the reply node is its first entry.
            RaiseEvent SetAccessListCompleted(Me, New SetAccessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ApplyInheritedAccessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ApplyInheritedAccessList(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends only the ticket and path. What is inherited is decided by the server, and the
        ' reply node reports the result.
        Dim results() As Object = Me.Invoke("ApplyInheritedAccessList", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginApplyInheritedAccessList(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the inherit operation; pair it with EndApplyInheritedAccessList.
        Return Me.BeginInvoke("ApplyInheritedAccessList", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndApplyInheritedAccessList(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for the inherit operation and returns its reply node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ApplyInheritedAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' userState defaults to Nothing.
        Me.ApplyInheritedAccessListAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ApplyInheritedAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Creates the inherit-operation delegate only on first use.
        If (Me.ApplyInheritedAccessListOperationCompleted Is Nothing) Then
            Me.ApplyInheritedAccessListOperationCompleted = AddressOf Me.OnApplyInheritedAccessListOperationCompleted
        End If
        ' Posts the request without blocking the caller.
        Me.InvokeAsync("ApplyInheritedAccessList", New Object() {AuthenticationTicket, Path}, Me.ApplyInheritedAccessListOperationCompleted, userState)
    End Sub
    
    Private Sub OnApplyInheritedAccessListOperationCompleted(ByVal arg As Object)
        If (Not (Me.ApplyInheritedAccessListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises ApplyInheritedAccessListCompleted with the unchanged outcome values.
            RaiseEvent ApplyInheritedAccessListCompleted(Me, New ApplyInheritedAccessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocumentExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DocumentExists(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Even this existence check returns an XmlNode, not a Boolean, so the caller must read the
        ' answer from the node's contents.
        Dim results() As Object = Me.Invoke("DocumentExists", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDocumentExists(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the existence check, with the same two arguments as the blocking call.
        Return Me.BeginInvoke("DocumentExists", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDocumentExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the check completes; a fault is rethrown here rather than reported as "not
        ' found".
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DocumentExistsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Convenience overload that passes Nothing as userState.
        Me.DocumentExistsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DocumentExistsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Caches the existence-check completion delegate for reuse.
        If (Me.DocumentExistsOperationCompleted Is Nothing) Then
            Me.DocumentExistsOperationCompleted = AddressOf Me.OnDocumentExistsOperationCompleted
        End If
        ' The existence answer arrives later through DocumentExistsCompleted.
        Me.InvokeAsync("DocumentExists", New Object() {AuthenticationTicket, Path}, Me.DocumentExistsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDocumentExistsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DocumentExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw results, and the answer node is at index 0.
            RaiseEvent DocumentExistsCompleted(Me, New DocumentExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocuments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' The four With flags are positional: Invoke maps array entries to the method's parameters
        ' in order, so they must stay in the declared order. The reply node holds whatever the
        ' flags asked the server to include.
        Dim results() As Object = Me.Invoke("GetDocuments", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocuments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same six arguments in the same order as the blocking GetDocuments.
        Return Me.BeginInvoke("GetDocuments", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Returns the listing node once the call finishes, or rethrows its fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Passes Nothing as userState to the seven-argument overload.
        Me.GetDocumentsAsync(AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' The listing operation keeps its own completion delegate field.
        If (Me.GetDocumentsOperationCompleted Is Nothing) Then
            Me.GetDocumentsOperationCompleted = AddressOf Me.OnGetDocumentsOperationCompleted
        End If
        ' Starts the listing request; the reply arrives through GetDocumentsCompleted.
        Me.InvokeAsync("GetDocuments", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions}, Me.GetDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the listing outcome and userState to subscribers.
            RaiseEvent GetDocumentsCompleted(Me, New GetDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSubscriptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSubscriptions(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Takes no path, only the ticket and five flags, so the server decides which subscriptions
        ' belong to the ticket's holder. The lowercase parameter names become the wrapped element
        ' names as written.
        Dim results() As Object = Me.Invoke("GetSubscriptions", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSubscriptions(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the subscription query, with the same six-entry array.
        Return Me.BeginInvoke("GetSubscriptions", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSubscriptions(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes the subscription query and returns index 0 of the results.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSubscriptionsAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Passes Nothing as userState to the seven-argument overload.
        Me.GetSubscriptionsAsync(AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSubscriptionsAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' Subscription queries share one cached completion delegate.
        If (Me.GetSubscriptionsOperationCompleted Is Nothing) Then
            Me.GetSubscriptionsOperationCompleted = AddressOf Me.OnGetSubscriptionsOperationCompleted
        End If
        ' Non-blocking subscription request reported through GetSubscriptionsCompleted.
        Me.InvokeAsync("GetSubscriptions", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetSubscriptionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSubscriptionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSubscriptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetSubscriptionsCompleted with the unchanged outcome values.
            RaiseEvent GetSubscriptionsCompleted(Me, New GetSubscriptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFavorites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFavorites(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Has the same parameter list as GetSubscriptions but a different operation name, so only
        ' the name string decides which server operation runs.
        Dim results() As Object = Me.Invoke("GetFavorites", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        ' As in every blocking call here, index 0 holds the reply node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFavorites(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the favorites query; the returned IAsyncResult identifies the pending call
        ' when it is completed.
        Return Me.BeginInvoke("GetFavorites", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
End Class
