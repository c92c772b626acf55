' Client proxy for a SOAP web service that manages documents: it changes document properties,
' type, keywords, workflow submission, completion status, importance and retention, and it reads
' or replaces access lists. Each remote operation can be called three ways: a blocking call
' through Invoke, a Begin/End pair that must share one IAsyncResult, and an event-based Async
' overload that ends by raising a Completed event. All three pack the arguments into an object
' array under the operation's name string and return the first result element as an XmlNode. The
' event-based path keeps one callback delegate per operation in an instance field, creates it on
' first use and reuses it on every later call.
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
    Public Function BeginUpdateDocumentProperties1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal NewDocumentSource As String, ByVal NewDocumentLanguage As String, ByVal NewDocumentAuthor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without blocking and returns an IAsyncResult. The name string selects
        ' the SOAP metadata used to serialize the arguments, and that metadata matches them by
        ' position. Swapping two of the eight string arguments would still compile but would send
        ' each value under the wrong element.
        Return Me.BeginInvoke("UpdateDocumentProperties1", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, NewDocumentSource, NewDocumentLanguage, NewDocumentAuthor}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDocumentProperties1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' If the reply has not arrived yet, EndInvoke blocks until it does. A transport error or
        ' SOAP fault is thrown here, not at Begin. It must get the IAsyncResult returned by the
        ' matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' With the wrapped literal style the single return value comes back as element 0. If that
        ' element is Nothing, CType passes it through as a null XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentProperties1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal NewDocumentSource As String, ByVal NewDocumentLanguage As String, ByVal NewDocumentAuthor As String)
        ' Passes Nothing as the user state. A Completed handler then cannot use UserState to tell
        ' this call from other calls running at the same time, and CancelAsync cannot target it.
        Me.UpdateDocumentProperties1Async(AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, NewDocumentSource, NewDocumentLanguage, NewDocumentAuthor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentProperties1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal NewDocumentSource As String, ByVal NewDocumentLanguage As String, ByVal NewDocumentAuthor As String, ByVal userState As Object)
        ' The delegate is built only on the first Async call and then cached, so later calls reuse
        ' the same callback instead of allocating a new one.
        If (Me.UpdateDocumentProperties1OperationCompleted Is Nothing) Then
            Me.UpdateDocumentProperties1OperationCompleted = AddressOf Me.OnUpdateDocumentProperties1OperationCompleted
        End If
        ' InvokeAsync returns at once. The base class captures the caller's synchronization
        ' context and posts the callback to it when the reply arrives, so a call made on a UI
        ' thread gets its completion back on that thread.
        Me.InvokeAsync("UpdateDocumentProperties1", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, NewDocumentSource, NewDocumentLanguage, NewDocumentAuthor}, Me.UpdateDocumentProperties1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class hands this method its completion data typed as Object. When it comes from
    ''' InvokeAsync it is an InvokeCompletedEventArgs, which is what the cast below relies on.
    ''' </summary>
    Private Sub OnUpdateDocumentProperties1OperationCompleted(ByVal arg As Object)
        ' CompletedEvent is the hidden delegate field behind the event. Testing it skips building
        ' event arguments when no handler is attached. RaiseEvent alone would do nothing in that
        ' case, so the test only saves the allocation.
        If (Not (Me.UpdateDocumentProperties1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed or
            ' cancelled call still raises the event, so handlers must check Error and Cancelled
            ' before they read the result.
            RaiseEvent UpdateDocumentProperties1Completed(Me, New UpdateDocumentProperties1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentType(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentTypeID As Integer) As System.Xml.XmlNode
        ' Blocks the calling thread for the whole round trip, and a SOAP fault surfaces as an
        ' exception thrown from Invoke. DocumentTypeID is boxed as an Integer and serialized as a
        ' number.
        Dim results() As Object = Me.Invoke("UpdateDocumentType", New Object() {AuthenticationTicket, Path, DocumentTypeID})
        ' Only element 0 of results is read, because the service declares a single XmlNode return.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDocumentType(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentTypeID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same operation name and argument order as the blocking call, so both paths send
        ' identical requests.
        Return Me.BeginInvoke("UpdateDocumentType", New Object() {AuthenticationTicket, Path, DocumentTypeID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDocumentType(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Calling End twice, or with an IAsyncResult from a different operation's Begin, is
        ' outside the Begin/End contract this pair relies on.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result is cast the same way as in the blocking call, so the two calls give the same
        ' shape of value.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentTypeAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentTypeID As Integer)
        ' The short overload forwards with Nothing as the user state, so overlapping calls cannot
        ' be told apart in the handler.
        Me.UpdateDocumentTypeAsync(AuthenticationTicket, Path, DocumentTypeID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentTypeAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentTypeID As Integer, ByVal userState As Object)
        ' The lazy check keeps one delegate per proxy instance for this operation, shared by every
        ' UpdateDocumentTypeAsync call.
        If (Me.UpdateDocumentTypeOperationCompleted Is Nothing) Then
            Me.UpdateDocumentTypeOperationCompleted = AddressOf Me.OnUpdateDocumentTypeOperationCompleted
        End If
        ' The userState passed here comes back unchanged as UserState in the Completed event.
        ' Callers use it to match a reply to its request when several are outstanding.
        Me.InvokeAsync("UpdateDocumentType", New Object() {AuthenticationTicket, Path, DocumentTypeID}, Me.UpdateDocumentTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDocumentTypeOperationCompleted(ByVal arg As Object)
        ' Skips work when nothing is subscribed. A reply that arrives before any handler attaches
        ' is dropped without notice.
        If (Not (Me.UpdateDocumentTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args wrap the raw result array. Error is set instead of an exception being
            ' thrown on this thread.
            RaiseEvent UpdateDocumentTypeCompleted(Me, New UpdateDocumentTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubmitDocumentToFlow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubmitDocumentToFlow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FlowDefID As String) As System.Xml.XmlNode
        ' FlowDefID is a String, unlike the Integer DocumentTypeID, so it travels as text and
        ' nothing in this code checks its format.
        Dim results() As Object = Me.Invoke("SubmitDocumentToFlow", New Object() {AuthenticationTicket, Path, FlowDefID})
        ' The service reports the outcome of the submission in the returned XmlNode. This method
        ' does no parsing of its own.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSubmitDocumentToFlow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FlowDefID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The object array order must match the parameters declared on SubmitDocumentToFlow,
        ' because the operation metadata is looked up by the name string.
        Return Me.BeginInvoke("SubmitDocumentToFlow", New Object() {AuthenticationTicket, Path, FlowDefID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSubmitDocumentToFlow(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Exceptions from the remote call are thrown here, at End, not from the earlier Begin
        ' call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SubmitDocumentToFlowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FlowDefID As String)
        ' Delegates to the full overload so the callback caching happens in one place only.
        Me.SubmitDocumentToFlowAsync(AuthenticationTicket, Path, FlowDefID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SubmitDocumentToFlowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FlowDefID As String, ByVal userState As Object)
        ' The field stays set for the life of the proxy, so the check costs nothing after the
        ' first Async call.
        If (Me.SubmitDocumentToFlowOperationCompleted Is Nothing) Then
            Me.SubmitDocumentToFlowOperationCompleted = AddressOf Me.OnSubmitDocumentToFlowOperationCompleted
        End If
        ' Returns before the server replies. The result reaches the caller only through the
        ' SubmitDocumentToFlowCompleted event.
        Me.InvokeAsync("SubmitDocumentToFlow", New Object() {AuthenticationTicket, Path, FlowDefID}, Me.SubmitDocumentToFlowOperationCompleted, userState)
    End Sub
    
    Private Sub OnSubmitDocumentToFlowOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, nothing runs and the result is discarded.
        If (Not (Me.SubmitDocumentToFlowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw arguments are wrapped in the operation-specific args type so handlers get a
            ' typed object for this operation.
            RaiseEvent SubmitDocumentToFlowCompleted(Me, New SubmitDocumentToFlowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDocumentCompletionStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDocumentCompletionStatus(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal PercentComplete As Integer, ByVal CompletionDate As Date) As System.Xml.XmlNode
        ' PercentComplete is sent as given, with no range check here, so 150 or -5 reaches the
        ' server unchanged. CompletionDate is a value-type Date, so it is always sent. Assigning
        ' Nothing to it yields the minimum date, 1 January of year 1.
        Dim results() As Object = Me.Invoke("SetDocumentCompletionStatus", New Object() {AuthenticationTicket, Path, PercentComplete, CompletionDate})
        ' The returned node is whatever the service wrote as its result. No interpretation happens
        ' on the client.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetDocumentCompletionStatus(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal PercentComplete As Integer, ByVal CompletionDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Both value-type arguments are boxed into the object array. Changing a local variable
        ' after Begin does not affect the request.
        Return Me.BeginInvoke("SetDocumentCompletionStatus", New Object() {AuthenticationTicket, Path, PercentComplete, CompletionDate}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetDocumentCompletionStatus(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks if the call is still running, which makes Begin then End on the same thread
        ' behave like the blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDocumentCompletionStatusAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal PercentComplete As Integer, ByVal CompletionDate As Date)
        ' Forwards with a Nothing user state, like every short Async overload in this class.
        Me.SetDocumentCompletionStatusAsync(AuthenticationTicket, Path, PercentComplete, CompletionDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDocumentCompletionStatusAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal PercentComplete As Integer, ByVal CompletionDate As Date, ByVal userState As Object)
        ' The same lazy one-time delegate setup keeps a separate cached field for each operation.
        If (Me.SetDocumentCompletionStatusOperationCompleted Is Nothing) Then
            Me.SetDocumentCompletionStatusOperationCompleted = AddressOf Me.OnSetDocumentCompletionStatusOperationCompleted
        End If
        ' Four arguments go in the declared order: ticket, path, percent, date.
        Me.InvokeAsync("SetDocumentCompletionStatus", New Object() {AuthenticationTicket, Path, PercentComplete, CompletionDate}, Me.SetDocumentCompletionStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDocumentCompletionStatusOperationCompleted(ByVal arg As Object)
        ' The check reads the event's backing field directly, which is why the name carries the
        ' Event suffix.
        If (Not (Me.SetDocumentCompletionStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion data is forwarded as is. Cancelled is true only when the call was
            ' cancelled through its user state.
            RaiseEvent SetDocumentCompletionStatusCompleted(Me, New SetDocumentCompletionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDocumentImportance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDocumentImportance(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Importance As Short) As System.Xml.XmlNode
        ' Importance is a Short and is serialized with that type. The valid range of values is
        ' defined by the service, not checked here.
        Dim results() As Object = Me.Invoke("SetDocumentImportance", New Object() {AuthenticationTicket, Path, Importance})
        ' Casting element 0 gives the single declared return value.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetDocumentImportance(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Importance As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form lets a caller overlap this request with other work and collect the result
        ' later through End.
        Return Me.BeginInvoke("SetDocumentImportance", New Object() {AuthenticationTicket, Path, Importance}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetDocumentImportance(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' The IAsyncResult must come from BeginSetDocumentImportance so that EndInvoke decodes the
        ' right response.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDocumentImportanceAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Importance As Short)
        ' Convenience overload that supplies no user state.
        Me.SetDocumentImportanceAsync(AuthenticationTicket, Path, Importance, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDocumentImportanceAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Importance As Short, ByVal userState As Object)
        ' Reuses the cached delegate after the first call, so repeated importance updates allocate
        ' no new callback.
        If (Me.SetDocumentImportanceOperationCompleted Is Nothing) Then
            Me.SetDocumentImportanceOperationCompleted = AddressOf Me.OnSetDocumentImportanceOperationCompleted
        End If
        ' Starts the request in the background. The base class tracks it by userState, which is
        ' also the key CancelAsync uses.
        Me.InvokeAsync("SetDocumentImportance", New Object() {AuthenticationTicket, Path, Importance}, Me.SetDocumentImportanceOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDocumentImportanceOperationCompleted(ByVal arg As Object)
        ' Without subscribers the completion is ignored, so a caller using only this path must
        ' attach its handler before calling.
        If (Not (Me.SetDocumentImportanceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive Error rather than an exception, so server faults do not propagate
            ' on their own.
            RaiseEvent SetDocumentImportanceCompleted(Me, New SetDocumentImportanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDocumentRetention", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDocumentRetention(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal RetentionStatus As Short, ByVal RetainUntil As Date) As System.Xml.XmlNode
        ' RetentionStatus is a Short and RetainUntil a Date. A Date is always sent, so there is no
        ' way to omit the retention date from this call.
        Dim results() As Object = Me.Invoke("SetDocumentRetention", New Object() {AuthenticationTicket, Path, RetentionStatus, RetainUntil})
        ' The response is returned as a raw XmlNode for the caller to read.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetDocumentRetention(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal RetentionStatus As Short, ByVal RetainUntil As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Arguments are fixed when Begin is called, because they are copied into the array here.
        Return Me.BeginInvoke("SetDocumentRetention", New Object() {AuthenticationTicket, Path, RetentionStatus, RetainUntil}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetDocumentRetention(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for and decodes the response, throwing if the remote call failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDocumentRetentionAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal RetentionStatus As Short, ByVal RetainUntil As Date)
        ' Passes Nothing so the Completed handler receives a null UserState.
        Me.SetDocumentRetentionAsync(AuthenticationTicket, Path, RetentionStatus, RetainUntil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDocumentRetentionAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal RetentionStatus As Short, ByVal RetainUntil As Date, ByVal userState As Object)
        ' Cached per instance, so two proxy instances each build their own delegate on first use.
        If (Me.SetDocumentRetentionOperationCompleted Is Nothing) Then
            Me.SetDocumentRetentionOperationCompleted = AddressOf Me.OnSetDocumentRetentionOperationCompleted
        End If
        ' Order matters: ticket, path, status, date. The SOAP metadata maps the array by position.
        Me.InvokeAsync("SetDocumentRetention", New Object() {AuthenticationTicket, Path, RetentionStatus, RetainUntil}, Me.SetDocumentRetentionOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDocumentRetentionOperationCompleted(ByVal arg As Object)
        ' Skipping the args allocation when no handler exists is the only effect of this check.
        If (Not (Me.SetDocumentRetentionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args expose the XmlNode result to the handler.
            RaiseEvent SetDocumentRetentionCompleted(Me, New SetDocumentRetentionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentKeywords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentKeywords(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Keywords As String) As System.Xml.XmlNode
        ' Keywords are sent as a single string, so any separators inside it are passed through
        ' unchanged.
        Dim results() As Object = Me.Invoke("UpdateDocumentKeywords", New Object() {AuthenticationTicket, Path, Keywords})
        ' Returns the server's result node without inspecting it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDocumentKeywords(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Keywords As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-argument array as the blocking call, under the same operation name.
        Return Me.BeginInvoke("UpdateDocumentKeywords", New Object() {AuthenticationTicket, Path, Keywords}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDocumentKeywords(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' End must be called once per Begin to collect the result or the error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentKeywordsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Keywords As String)
        ' Forwards to the full overload with no user state.
        Me.UpdateDocumentKeywordsAsync(AuthenticationTicket, Path, Keywords, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentKeywordsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Keywords As String, ByVal userState As Object)
        ' The cached callback is shared by all keyword updates on this proxy instance.
        If (Me.UpdateDocumentKeywordsOperationCompleted Is Nothing) Then
            Me.UpdateDocumentKeywordsOperationCompleted = AddressOf Me.OnUpdateDocumentKeywordsOperationCompleted
        End If
        ' The reply is delivered later through UpdateDocumentKeywordsCompleted.
        Me.InvokeAsync("UpdateDocumentKeywords", New Object() {AuthenticationTicket, Path, Keywords}, Me.UpdateDocumentKeywordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDocumentKeywordsOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.UpdateDocumentKeywordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel with the result, so a handler can tell a failure from a
            ' successful reply.
            RaiseEvent UpdateDocumentKeywordsCompleted(Me, New UpdateDocumentKeywordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAccessList(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Takes only the ticket and path, and the whole access list comes back as one XmlNode.
        Dim results() As Object = Me.Invoke("GetAccessList", New Object() {AuthenticationTicket, Path})
        ' Callers must walk the returned node themselves, because no typed model is built here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetAccessList(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the access list read.
        Return Me.BeginInvoke("GetAccessList", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAccessList(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' A fault such as a rejected ticket would be thrown here as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Supplies a Nothing user state, so overlapping list reads cannot be told apart by
        ' UserState.
        Me.GetAccessListAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The callback for this operation is built once and then reused.
        If (Me.GetAccessListOperationCompleted Is Nothing) Then
            Me.GetAccessListOperationCompleted = AddressOf Me.OnGetAccessListOperationCompleted
        End If
        ' Completion comes through GetAccessListCompleted on the captured synchronization context.
        Me.InvokeAsync("GetAccessList", New Object() {AuthenticationTicket, Path}, Me.GetAccessListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAccessListOperationCompleted(ByVal arg As Object)
        ' Reads the backing field of the event to see if any handler is attached.
        If (Not (Me.GetAccessListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the base-class completion fields unchanged.
            RaiseEvent GetAccessListCompleted(Me, New GetAccessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccessListHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAccessListHistory(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Takes the same two arguments as GetAccessList but targets a different operation name, so
        ' the name string alone decides which data comes back.
        Dim results() As Object = Me.Invoke("GetAccessListHistory", New Object() {AuthenticationTicket, Path})
        ' The history comes back as a single XmlNode, the same as the current list.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetAccessListHistory(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same arguments as the blocking history call, started asynchronously.
        Return Me.BeginInvoke("GetAccessListHistory", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAccessListHistory(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Decodes the history response or throws the remote error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAccessListHistoryAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with Nothing as the user state.
        Me.GetAccessListHistoryAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAccessListHistoryAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazily caches the history completion delegate.
        If (Me.GetAccessListHistoryOperationCompleted Is Nothing) Then
            Me.GetAccessListHistoryOperationCompleted = AddressOf Me.OnGetAccessListHistoryOperationCompleted
        End If
        ' Returns immediately, and the history arrives through GetAccessListHistoryCompleted.
        Me.InvokeAsync("GetAccessListHistory", New Object() {AuthenticationTicket, Path}, Me.GetAccessListHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAccessListHistoryOperationCompleted(ByVal arg As Object)
        ' No handler means the result is dropped.
        If (Not (Me.GetAccessListHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the history-specific args type.
            RaiseEvent GetAccessListHistoryCompleted(Me, New GetAccessListHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAccessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetAccessList(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AccessListXML As String, ByVal ApplyToTree As Boolean) As System.Xml.XmlNode
        ' AccessListXML is a String, so the serializer escapes its markup and sends it as text,
        ' not as child elements. ApplyToTree is sent as a boolean, and its effect is decided by
        ' the service.
        Dim results() As Object = Me.Invoke("SetAccessList", New Object() {AuthenticationTicket, Path, AccessListXML, ApplyToTree})
        ' The server's response to the change comes back as an XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetAccessList(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AccessListXML As String, ByVal ApplyToTree As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four arguments are fixed in the array when Begin is called.
        Return Me.BeginInvoke("SetAccessList", New Object() {AuthenticationTicket, Path, AccessListXML, ApplyToTree}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetAccessList(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Throws here if the server rejected the new access list.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AccessListXML As String, ByVal ApplyToTree As Boolean)
        ' Convenience overload with no user state.
        Me.SetAccessListAsync(AuthenticationTicket, Path, AccessListXML, ApplyToTree, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal AccessListXML As String, ByVal ApplyToTree As Boolean, ByVal userState As Object)
        ' The callback is created once per proxy instance and reused by later SetAccessListAsync
        ' calls.
        If (Me.SetAccessListOperationCompleted Is Nothing) Then
            Me.SetAccessListOperationCompleted = AddressOf Me.OnSetAccessListOperationCompleted
        End If
        ' Returns at once. A rejection appears as Error in the Completed event, not as a thrown
        ' exception.
        Me.InvokeAsync("SetAccessList", New Object() {AuthenticationTicket, Path, AccessListXML, ApplyToTree}, Me.SetAccessListOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAccessListOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no one is listening.
        If (Not (Me.SetAccessListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before trusting that the access list was applied.
            RaiseEvent SetAccessListCompleted(Me, New SetAccessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
