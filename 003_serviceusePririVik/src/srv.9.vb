' Sends document- and folder-management requests to a SOAP web service and hands back each reply
' as a raw XmlNode. Each operation here is offered in up to three styles that carry the same
' argument array: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based Async call through InvokeAsync. In the Async style, a
' per-operation completion delegate is created the first time it is needed and then reused by
' later calls on the same instance. That delegate's handler repackages the library's completion
' data into a typed event. An End method must receive the IAsyncResult returned by its own Begin
' method on the same instance.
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
    Public Function EndSetOwner(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke blocks until the call started by BeginSetOwner finishes, and any SOAP fault or
        ' transport error from that call is thrown here rather than in the Begin method. Passing
        ' an IAsyncResult from a different operation or another proxy instance is not supported.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The first element of the results array holds the operation's return value. If the reply
        ' carries no return element, CType yields Nothing instead of throwing, so callers must
        ' handle a Nothing node. A value that is not an XmlNode throws InvalidCastException.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetOwnerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewOwnerUserName As String, ByVal ApplytoTree As Boolean)
        ' Forwards with a Nothing userState, so the completed event's UserState is Nothing.
        ' Several SetOwner calls in flight at once therefore cannot be told apart through that
        ' field, nor cancelled one by one with CancelAsync.
        Me.SetOwnerAsync(AuthenticationTicket, Path, NewOwnerUserName, ApplytoTree, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOwnerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewOwnerUserName As String, ByVal ApplytoTree As Boolean, ByVal userState As Object)
        ' The completion delegate is created only once per proxy instance and reused for every
        ' later call. The check-then-assign is not locked, but a race between threads can at most
        ' create the delegate twice, and both copies point at the same handler.
        If (Me.SetOwnerOperationCompleted Is Nothing) Then
            Me.SetOwnerOperationCompleted = AddressOf Me.OnSetOwnerOperationCompleted
        End If
        ' The string must match the name of the proxy method carrying the SetOwner SOAP metadata.
        ' The array must list the values in that method's parameter order, because they are
        ' serialized by position. The call returns at once, and completion arrives later through
        ' the delegate.
        Me.InvokeAsync("SetOwner", New Object() {AuthenticationTicket, Path, NewOwnerUserName, ApplytoTree}, Me.SetOwnerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion data as a plain Object because the callback delegate takes a single
    ''' untyped argument. InvokeAsync routes the callback through the synchronization context
    ''' captured at call time, so in a UI application it runs on the thread that started the call.
    ''' </summary>
    Private Sub OnSetOwnerOperationCompleted(ByVal arg As Object)
        ' SetOwnerCompletedEvent is the backing field Visual Basic creates for the
        ' SetOwnerCompleted event. When no handler is attached, no event args are built and the
        ' result, including any error, is discarded without notice.
        If (Not (Me.SetOwnerCompletedEvent) Is Nothing) Then
            ' For calls started by InvokeAsync, the argument is always InvokeCompletedEventArgs,
            ' so this cast holds for every completion routed here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. When Error is
            ' set or Cancelled is True, Results may not hold a usable reply, so handlers should
            ' check those two first.
            RaiseEvent SetOwnerCompleted(Me, New SetOwnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolderRules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolderRules(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Blocks the calling thread until the response arrives. Under the wrapped literal style,
        ' the request body is a GetFolderRules element in the request namespace with one child per
        ' parameter, named after that parameter, so renaming a parameter changes the XML sent. A
        ' SOAP fault surfaces as a SoapException.
        Dim results() As Object = Me.Invoke("GetFolderRules", New Object() {AuthenticationTicket, Path})
        ' The reply's return element is taken as the result. An empty reply yields Nothing rather
        ' than an exception.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFolderRules(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns right away with an IAsyncResult. The callback, if supplied, runs when the
        ' response arrives, usually on a thread-pool thread rather than the caller's thread.
        ' EndGetFolderRules must be called to get the node or the error.
        Return Me.BeginInvoke("GetFolderRules", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetFolderRules(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Errors from the network or a SOAP fault on this call are thrown here, so the whole
        ' Begin/End sequence should be wrapped in error handling at this point rather than around
        ' BeginGetFolderRules alone.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFolderRulesAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Shorthand overload with no userState. The event's UserState will be Nothing.
        Me.GetFolderRulesAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFolderRulesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The same lazily created delegate serves every GetFolderRulesAsync call on this instance,
        ' so attaching GetFolderRulesCompleted handlers once is enough for all of them.
        If (Me.GetFolderRulesOperationCompleted Is Nothing) Then
            Me.GetFolderRulesOperationCompleted = AddressOf Me.OnGetFolderRulesOperationCompleted
        End If
        ' The argument order here must stay identical to the blocking and Begin forms, because all
        ' three serialize against the same operation metadata.
        Me.InvokeAsync("GetFolderRules", New Object() {AuthenticationTicket, Path}, Me.GetFolderRulesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFolderRulesOperationCompleted(ByVal arg As Object)
        ' Skips building event args when nothing is subscribed. Handlers attached after the call
        ' starts but before it completes are still invoked, because this test runs at completion
        ' time.
        If (Not (Me.GetFolderRulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object wraps the same Results array that EndInvoke would return, so
            ' its first element is the returned XmlNode.
            RaiseEvent GetFolderRulesCompleted(Me, New GetFolderRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetFolderRules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetFolderRules(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlRules As System.Xml.XmlNode, ByVal ApplyToTree As Boolean) As System.Xml.XmlNode
        ' xmlRules is written into the request as literal XML content under its parameter element,
        ' and ApplyToTree is written as an xsd:boolean. A Nothing xmlRules is sent without rule
        ' content, and the service decides how to treat it.
        Dim results() As Object = Me.Invoke("SetFolderRules", New Object() {AuthenticationTicket, Path, xmlRules, ApplyToTree})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetFolderRules(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlRules As System.Xml.XmlNode, ByVal ApplyToTree As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four values in the same order as SetFolderRules. Swapping xmlRules and ApplyToTree
        ' would serialize them against the wrong elements.
        Return Me.BeginInvoke("SetFolderRules", New Object() {AuthenticationTicket, Path, xmlRules, ApplyToTree}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetFolderRules(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure from the asynchronous SetFolderRules call and otherwise returns the
        ' reply node, or Nothing if the reply is empty.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetFolderRulesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlRules As System.Xml.XmlNode, ByVal ApplyToTree As Boolean)
        ' Forwards with a Nothing userState, like every short Async overload in this class.
        Me.SetFolderRulesAsync(AuthenticationTicket, Path, xmlRules, ApplyToTree, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetFolderRulesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlRules As System.Xml.XmlNode, ByVal ApplyToTree As Boolean, ByVal userState As Object)
        ' Lazy creation of the shared SetFolderRules completion delegate. Clearing this field
        ' elsewhere would only cause it to be rebuilt on the next call.
        If (Me.SetFolderRulesOperationCompleted Is Nothing) Then
            Me.SetFolderRulesOperationCompleted = AddressOf Me.OnSetFolderRulesOperationCompleted
        End If
        ' The xmlRules node is serialized when the request is written, so changes to it after this
        ' call returns but before sending may or may not appear in the request.
        Me.InvokeAsync("SetFolderRules", New Object() {AuthenticationTicket, Path, xmlRules, ApplyToTree}, Me.SetFolderRulesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetFolderRulesOperationCompleted(ByVal arg As Object)
        ' Without subscribers to SetFolderRulesCompleted, the outcome of an asynchronous
        ' SetFolderRules call, including failure, is not observable.
        If (Not (Me.SetFolderRulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The original userState supplied to SetFolderRulesAsync reaches handlers through
            ' UserState, which lets several concurrent calls be matched to their replies.
            RaiseEvent SetFolderRulesCompleted(Me, New SetFolderRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateFolderProperties", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateFolderProperties(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewFolderName As String, ByVal NewDescription As String) As System.Xml.XmlNode
        ' NewFolderName and NewDescription are sent as plain string elements. This method performs
        ' no length or character checks before sending, so validation is left to the service.
        Dim results() As Object = Me.Invoke("UpdateFolderProperties", New Object() {AuthenticationTicket, Path, NewFolderName, NewDescription})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateFolderProperties(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewFolderName As String, ByVal NewDescription As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors the blocking call's argument order exactly. The operation name string must also
        ' match the method carrying the SOAP metadata.
        Return Me.BeginInvoke("UpdateFolderProperties", New Object() {AuthenticationTicket, Path, NewFolderName, NewDescription}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateFolderProperties(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult from BeginUpdateFolderProperties. The reply node is
        ' returned, or the call's error is thrown.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateFolderPropertiesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewFolderName As String, ByVal NewDescription As String)
        Me.UpdateFolderPropertiesAsync(AuthenticationTicket, Path, NewFolderName, NewDescription, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateFolderPropertiesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewFolderName As String, ByVal NewDescription As String, ByVal userState As Object)
        ' Only the first UpdateFolderPropertiesAsync call on an instance creates the delegate.
        ' Later calls reuse it.
        If (Me.UpdateFolderPropertiesOperationCompleted Is Nothing) Then
            Me.UpdateFolderPropertiesOperationCompleted = AddressOf Me.OnUpdateFolderPropertiesOperationCompleted
        End If
        ' Starts the request and returns without waiting. Completion is delivered only through the
        ' UpdateFolderPropertiesCompleted event.
        Me.InvokeAsync("UpdateFolderProperties", New Object() {AuthenticationTicket, Path, NewFolderName, NewDescription}, Me.UpdateFolderPropertiesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateFolderPropertiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateFolderPropertiesCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync always passing InvokeCompletedEventArgs to this
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateFolderPropertiesCompleted(Me, New UpdateFolderPropertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentProperties", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentProperties(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String) As System.Xml.XmlNode
        ' Five string arguments go in this order: ticket, path, name, description, update
        ' instructions. Reordering the array would send each value under the wrong element name.
        Dim results() As Object = Me.Invoke("UpdateDocumentProperties", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDocumentProperties(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Passes the same five values as the blocking form. The callback and asyncState are not
        ' sent to the service and are handed back only through the IAsyncResult.
        Return Me.BeginInvoke("UpdateDocumentProperties", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDocumentProperties(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Returns the reply node for the matching BeginUpdateDocumentProperties call, or throws
        ' that call's error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentPropertiesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String)
        Me.UpdateDocumentPropertiesAsync(AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentPropertiesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal userState As Object)
        ' Lazy one-time setup of the UpdateDocumentProperties completion delegate, shared by all
        ' Async calls on this instance.
        If (Me.UpdateDocumentPropertiesOperationCompleted Is Nothing) Then
            Me.UpdateDocumentPropertiesOperationCompleted = AddressOf Me.OnUpdateDocumentPropertiesOperationCompleted
        End If
        ' Returns immediately. Dropping all references to the proxy before completion does not
        ' stop the request, but the event handlers would then run on an instance no longer held
        ' elsewhere.
        Me.InvokeAsync("UpdateDocumentProperties", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions}, Me.UpdateDocumentPropertiesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDocumentPropertiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDocumentPropertiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the operation's own args type so that handlers receive
            ' it already typed for this operation.
            RaiseEvent UpdateDocumentPropertiesCompleted(Me, New UpdateDocumentPropertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentProperties1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentProperties1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal NewDocumentSource As String, ByVal NewDocumentLanguage As String, ByVal NewDocumentAuthor As String) As System.Xml.XmlNode
        ' The trailing 1 makes this a separate operation with its own SOAP action and request
        ' element, not an overload on the wire. The service tells it apart from
        ' UpdateDocumentProperties by that name, and it carries three extra strings: source,
        ' language and author.
        Dim results() As Object = Me.Invoke("UpdateDocumentProperties1", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, NewDocumentSource, NewDocumentLanguage, NewDocumentAuthor})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDocumentProperties1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal NewDocumentSource As String, ByVal NewDocumentLanguage As String, ByVal NewDocumentAuthor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Eight values in the same positional order as UpdateDocumentProperties1. The callback and
        ' asyncState stay on the client.
        Return Me.BeginInvoke("UpdateDocumentProperties1", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, NewDocumentSource, NewDocumentLanguage, NewDocumentAuthor}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDocumentProperties1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Ends the asynchronous UpdateDocumentProperties1 call. Its IAsyncResult cannot be
        ' exchanged with one from UpdateDocumentProperties.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentProperties1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal NewDocumentSource As String, ByVal NewDocumentLanguage As String, ByVal NewDocumentAuthor As String)
        ' Nine-argument forwarding with Nothing as userState, so the completed event's UserState
        ' is Nothing.
        Me.UpdateDocumentProperties1Async(AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, NewDocumentSource, NewDocumentLanguage, NewDocumentAuthor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentProperties1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal NewDocumentSource As String, ByVal NewDocumentLanguage As String, ByVal NewDocumentAuthor As String, ByVal userState As Object)
        ' Each operation keeps its own completion delegate, so this check is independent of the
        ' one used by UpdateDocumentProperties.
        If (Me.UpdateDocumentProperties1OperationCompleted Is Nothing) Then
            Me.UpdateDocumentProperties1OperationCompleted = AddressOf Me.OnUpdateDocumentProperties1OperationCompleted
        End If
        ' Uses the operation name UpdateDocumentProperties1, so completion arrives through
        ' UpdateDocumentProperties1Completed and never through the event of the five-argument
        ' operation.
        Me.InvokeAsync("UpdateDocumentProperties1", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, NewDocumentSource, NewDocumentLanguage, NewDocumentAuthor}, Me.UpdateDocumentProperties1OperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDocumentProperties1OperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDocumentProperties1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged from InvokeAsync.
            RaiseEvent UpdateDocumentProperties1Completed(Me, New UpdateDocumentProperties1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentType(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentTypeID As Integer) As System.Xml.XmlNode
        ' DocumentTypeID is serialized as a 32-bit integer. This method does not check the value
        ' before sending, so for example 0 or a negative ID is sent unchanged and judged only by
        ' the service.
        Dim results() As Object = Me.Invoke("UpdateDocumentType", New Object() {AuthenticationTicket, Path, DocumentTypeID})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDocumentType(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentTypeID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts UpdateDocumentType without blocking. EndUpdateDocumentType collects the result.
        Return Me.BeginInvoke("UpdateDocumentType", New Object() {AuthenticationTicket, Path, DocumentTypeID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDocumentType(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply node, or Nothing when the service sends no return element.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentTypeAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentTypeID As Integer)
        Me.UpdateDocumentTypeAsync(AuthenticationTicket, Path, DocumentTypeID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentTypeAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentTypeID As Integer, ByVal userState As Object)
        ' Delegate creation happens once. After that, each UpdateDocumentTypeAsync call reuses the
        ' same handler.
        If (Me.UpdateDocumentTypeOperationCompleted Is Nothing) Then
            Me.UpdateDocumentTypeOperationCompleted = AddressOf Me.OnUpdateDocumentTypeOperationCompleted
        End If
        ' DocumentTypeID is boxed into the Object array, and its value is fixed when this line
        ' runs.
        Me.InvokeAsync("UpdateDocumentType", New Object() {AuthenticationTicket, Path, DocumentTypeID}, Me.UpdateDocumentTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDocumentTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDocumentTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the original userState, so concurrent type changes on different
            ' paths can be matched to their results.
            RaiseEvent UpdateDocumentTypeCompleted(Me, New UpdateDocumentTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubmitDocumentToFlow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubmitDocumentToFlow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FlowDefID As String) As System.Xml.XmlNode
        ' FlowDefID is sent as a string, not as a number, so any formatting of the ID must already
        ' be done by the caller.
        Dim results() As Object = Me.Invoke("SubmitDocumentToFlow", New Object() {AuthenticationTicket, Path, FlowDefID})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSubmitDocumentToFlow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FlowDefID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values as the blocking call. The callback runs on completion, usually on a
        ' thread-pool thread.
        Return Me.BeginInvoke("SubmitDocumentToFlow", New Object() {AuthenticationTicket, Path, FlowDefID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSubmitDocumentToFlow(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Any fault raised by the service while submitting the document is thrown here for the
        ' asynchronous form.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SubmitDocumentToFlowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FlowDefID As String)
        Me.SubmitDocumentToFlowAsync(AuthenticationTicket, Path, FlowDefID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SubmitDocumentToFlowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FlowDefID As String, ByVal userState As Object)
        ' Lazy creation of the SubmitDocumentToFlow completion delegate, shared across calls on
        ' this instance.
        If (Me.SubmitDocumentToFlowOperationCompleted Is Nothing) Then
            Me.SubmitDocumentToFlowOperationCompleted = AddressOf Me.OnSubmitDocumentToFlowOperationCompleted
        End If
        ' Returns at once. Submission results arrive only through SubmitDocumentToFlowCompleted.
        Me.InvokeAsync("SubmitDocumentToFlow", New Object() {AuthenticationTicket, Path, FlowDefID}, Me.SubmitDocumentToFlowOperationCompleted, userState)
    End Sub
    
    Private Sub OnSubmitDocumentToFlowOperationCompleted(ByVal arg As Object)
        If (Not (Me.SubmitDocumentToFlowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply node travels inside Results, and a failed submission appears in Error
            ' instead.
            RaiseEvent SubmitDocumentToFlowCompleted(Me, New SubmitDocumentToFlowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDocumentCompletionStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDocumentCompletionStatus(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal PercentComplete As Integer, ByVal CompletionDate As Date) As System.Xml.XmlNode
        ' PercentComplete is passed with no range check, so a value such as 150 or -5 reaches the
        ' service unchanged. CompletionDate is written as an xsd:dateTime whose offset depends on
        ' the Date's Kind: Utc writes Z, Local writes the local offset, and Unspecified writes
        ' none.
        Dim results() As Object = Me.Invoke("SetDocumentCompletionStatus", New Object() {AuthenticationTicket, Path, PercentComplete, CompletionDate})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetDocumentCompletionStatus(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal PercentComplete As Integer, ByVal CompletionDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Date value is boxed into the array at this point, so later changes to the caller's
        ' variable do not affect the request.
        Return Me.BeginInvoke("SetDocumentCompletionStatus", New Object() {AuthenticationTicket, Path, PercentComplete, CompletionDate}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetDocumentCompletionStatus(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply node for the matching BeginSetDocumentCompletionStatus call, or
        ' rethrows its error.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDocumentCompletionStatusAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal PercentComplete As Integer, ByVal CompletionDate As Date)
        Me.SetDocumentCompletionStatusAsync(AuthenticationTicket, Path, PercentComplete, CompletionDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDocumentCompletionStatusAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal PercentComplete As Integer, ByVal CompletionDate As Date, ByVal userState As Object)
        ' One-time creation of the completion delegate for SetDocumentCompletionStatus on this
        ' instance.
        If (Me.SetDocumentCompletionStatusOperationCompleted Is Nothing) Then
            Me.SetDocumentCompletionStatusOperationCompleted = AddressOf Me.OnSetDocumentCompletionStatusOperationCompleted
        End If
        ' Values are serialized in the order ticket, path, percent, date, the same as in the
        ' blocking form.
        Me.InvokeAsync("SetDocumentCompletionStatus", New Object() {AuthenticationTicket, Path, PercentComplete, CompletionDate}, Me.SetDocumentCompletionStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDocumentCompletionStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDocumentCompletionStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion data is forwarded unchanged inside the operation-specific args type.
            RaiseEvent SetDocumentCompletionStatusCompleted(Me, New SetDocumentCompletionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDocumentImportance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDocumentImportance(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Importance As Short) As System.Xml.XmlNode
        ' Importance is a Short, so only values from -32768 to 32767 can be passed, and it is
        ' serialized as a 16-bit integer. Which values the service accepts is decided on the
        ' server side.
        Dim results() As Object = Me.Invoke("SetDocumentImportance", New Object() {AuthenticationTicket, Path, Importance})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetDocumentImportance(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Importance As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values as SetDocumentImportance. The result is collected with
        ' EndSetDocumentImportance.
        Return Me.BeginInvoke("SetDocumentImportance", New Object() {AuthenticationTicket, Path, Importance}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetDocumentImportance(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast yields Nothing for an empty reply and throws InvalidCastException if the value
        ' is not an XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDocumentImportanceAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal Importance As Short)
        ' Forwards to the overload that takes a userState, passing Nothing, so the completed event
        ' for this call carries no user state.
        Me.SetDocumentImportanceAsync(AuthenticationTicket, Path, Importance, Nothing)
    End Sub
    
End Class
