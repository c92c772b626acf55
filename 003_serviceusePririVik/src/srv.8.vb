' Client-side SOAP calls for a remote document service: comments, view and read logs, keywords,
' property sets and ownership. Most operations can be reached three ways: a blocking call through
' Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based Async call
' through InvokeAsync whose completion raises a Completed event. Every route sends an ordered
' Object array under a fixed operation name and returns element 0 of the result array as an
' XmlNode. The event route keeps one completion delegate per operation in a field, creating it on
' first use, and a private handler turns the framework's completion arguments into an
' operation-specific event args object. Option Strict Off lets implicit narrowing and late binding
' compile in this file, although the casts below are explicit CType calls.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function BeginAddDocumentComment(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the call and returns at once. The base class finds the request layout by this
        ' operation name, so the string must match a method of this class that carries the SOAP
        ' method attribute. The array must list values in that method's parameter order, because
        ' they are matched by position. The callback may run on another thread when the call ends,
        ' and asyncState comes back as the result's AsyncState.
        Return Me.BeginInvoke("AddDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentText}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddDocumentComment(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pass the IAsyncResult that BeginAddDocumentComment returned on this same instance. The
        ' call blocks until the request finishes and rethrows any SOAP fault or transport error
        ' the request hit.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The response carries one return value, at index 0. If that value is Nothing, CType
        ' passes Nothing through instead of throwing, so callers can receive a Nothing node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddDocumentCommentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentText As String)
        ' Forwards userState as Nothing. Calls made through this overload carry no state that a
        ' Completed handler could use to tell them apart.
        Me.AddDocumentCommentAsync(AuthenticationTicket, DocumentPath, CommentText, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddDocumentCommentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentText As String, ByVal userState As Object)
        ' The delegate is built on the first Async call and reused by later ones, so this instance
        ' allocates only one completion delegate for this operation.
        If (Me.AddDocumentCommentOperationCompleted Is Nothing) Then
            Me.AddDocumentCommentOperationCompleted = AddressOf Me.OnAddDocumentCommentOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so a call started on a UI
        ' thread reports completion on that thread. The base class tracks pending calls by
        ' userState. A non-null userState that an unfinished call is still using is refused, so
        ' overlapping calls each need their own state object.
        Me.InvokeAsync("AddDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentText}, Me.AddDocumentCommentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished Async call, whether it succeeded, failed or was cancelled. The arg it
    ''' receives is the framework's InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OnAddDocumentCommentOperationCompleted(ByVal arg As Object)
        ' Checking for subscribers first skips building the args object when no handler is
        ' attached. RaiseEvent on its own would also do nothing in that case.
        If (Not (Me.AddDocumentCommentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed over unchanged. A handler should
            ' check Error and Cancelled before it reads the result.
            RaiseEvent AddDocumentCommentCompleted(Me, New AddDocumentCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDocumentComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDocumentComment(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentAuthorID As Integer, ByVal CommentDate As Date) As System.Xml.XmlNode
        ' Blocks until the reply arrives. The comment is picked out by author ID and date
        ' together. The Date goes out as an xs:dateTime whose Kind decides whether a time-zone
        ' offset is written, so the Kind of CommentDate changes what the service receives. With
        ' Wrapped parameters each argument travels as a child element named after its parameter,
        ' so renaming a parameter here changes the request body.
        Dim results() As Object = Me.Invoke("DeleteDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentAuthorID, CommentDate})
        ' A SOAP fault raised by the service surfaces from Invoke as an exception, so this line
        ' runs only for a reply that came back without a fault.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDocumentComment(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentAuthorID As Integer, ByVal CommentDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the same four values in the same order as the blocking call, with the Integer and
        ' the Date boxed into the Object array.
        Return Me.BeginInvoke("DeleteDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentAuthorID, CommentDate}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDocumentComment(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the delete request ends. Pass only the IAsyncResult that
        ' BeginDeleteDocumentComment returned on this instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentCommentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentAuthorID As Integer, ByVal CommentDate As Date)
        ' Passes Nothing as userState, so several deletes started this way carry no state a
        ' handler could use to tell them apart.
        Me.DeleteDocumentCommentAsync(AuthenticationTicket, DocumentPath, CommentAuthorID, CommentDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentCommentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentAuthorID As Integer, ByVal CommentDate As Date, ByVal userState As Object)
        ' The completion delegate is shared by every DeleteDocumentComment Async call on this
        ' instance and is created only once.
        If (Me.DeleteDocumentCommentOperationCompleted Is Nothing) Then
            Me.DeleteDocumentCommentOperationCompleted = AddressOf Me.OnDeleteDocumentCommentOperationCompleted
        End If
        ' A distinct userState per pending delete lets the Completed handler match each reply to
        ' the comment it targeted.
        Me.InvokeAsync("DeleteDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentAuthorID, CommentDate}, Me.DeleteDocumentCommentOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDocumentCommentOperationCompleted(ByVal arg As Object)
        ' Returns quietly when nothing subscribes, so a delete that fails with no handler attached
        ' leaves no trace on this side.
        If (Not (Me.DeleteDocumentCommentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the framework's four values into the event args type for this operation,
            ' without reading or checking the result here.
            RaiseEvent DeleteDocumentCommentCompleted(Me, New DeleteDocumentCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentViewLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentViewLog(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends only the ticket and the path. The whole log comes back as a single XmlNode, whose
        ' inner layout is set by the service.
        Dim results() As Object = Me.Invoke("GetDocumentViewLog", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentViewLog(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same operation name and argument order as GetDocumentViewLog. Keep the two in
        ' step when either signature changes.
        Return Me.BeginInvoke("GetDocumentViewLog", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentViewLog(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks if the request is still running, and rethrows its fault or transport error before
        ' any result is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentViewLogAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards Nothing as userState. Use the three-argument overload when several log requests
        ' may be pending at once.
        Me.GetDocumentViewLogAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentViewLogAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The delegate field is filled on first use and reused afterwards, so it is shared by
        ' every GetDocumentViewLog Async call on this instance.
        If (Me.GetDocumentViewLogOperationCompleted Is Nothing) Then
            Me.GetDocumentViewLogOperationCompleted = AddressOf Me.OnGetDocumentViewLogOperationCompleted
        End If
        ' Completion is posted back through the context captured here, not run on the thread that
        ' received the reply.
        Me.InvokeAsync("GetDocumentViewLog", New Object() {AuthenticationTicket, Path}, Me.GetDocumentViewLogOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentViewLogOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the result is dropped, including any error the call produced.
        If (Not (Me.GetDocumentViewLogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentViewLogCompleted(Me, New GetDocumentViewLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentReadLogHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentReadLogHistory(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UserID As Integer) As System.Xml.XmlNode
        ' UserID is a value-type Integer, so every request carries it. A value of zero is sent as
        ' zero, not left out.
        Dim results() As Object = Me.Invoke("GetDocumentReadLogHistory", New Object() {AuthenticationTicket, Path, UserID})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentReadLogHistory(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UserID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The three values must stay in the order Ticket, Path, UserID to match the named method's
        ' parameters.
        Return Me.BeginInvoke("GetDocumentReadLogHistory", New Object() {AuthenticationTicket, Path, UserID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentReadLogHistory(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the call ends. A failed request throws here, not at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentReadLogHistoryAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UserID As Integer)
        ' Supplies Nothing for userState. Overlapping history requests for different users then
        ' reach the handler with no state to tell them apart.
        Me.GetDocumentReadLogHistoryAsync(AuthenticationTicket, Path, UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentReadLogHistoryAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UserID As Integer, ByVal userState As Object)
        ' This delegate is created lazily, like the other operations' delegates, and is shared by
        ' every history call on this instance.
        If (Me.GetDocumentReadLogHistoryOperationCompleted Is Nothing) Then
            Me.GetDocumentReadLogHistoryOperationCompleted = AddressOf Me.OnGetDocumentReadLogHistoryOperationCompleted
        End If
        ' The UserID is boxed into the Object array. The serializer writes it from that boxed
        ' Integer using the parameter's declared type.
        Me.InvokeAsync("GetDocumentReadLogHistory", New Object() {AuthenticationTicket, Path, UserID}, Me.GetDocumentReadLogHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentReadLogHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentReadLogHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState flow through untouched into the
            ' history-specific event args.
            RaiseEvent GetDocumentReadLogHistoryCompleted(Me, New GetDocumentReadLogHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentKeywords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentKeywords(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends the ticket and the document path. Keywords come back as one XmlNode, and reading
        ' the individual entries is left to the caller.
        Dim results() As Object = Me.Invoke("GetDocumentKeywords", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentKeywords(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same name and argument order as the blocking keyword call.
        Return Me.BeginInvoke("GetDocumentKeywords", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentKeywords(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult from BeginGetDocumentKeywords on this instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentKeywordsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' No userState is attached, so completions from this overload cannot be told apart by
        ' state.
        Me.GetDocumentKeywordsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentKeywordsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Creates the keyword completion delegate on first use and keeps it for later calls.
        If (Me.GetDocumentKeywordsOperationCompleted Is Nothing) Then
            Me.GetDocumentKeywordsOperationCompleted = AddressOf Me.OnGetDocumentKeywordsOperationCompleted
        End If
        Me.InvokeAsync("GetDocumentKeywords", New Object() {AuthenticationTicket, Path}, Me.GetDocumentKeywordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentKeywordsOperationCompleted(ByVal arg As Object)
        ' A null event means no handler is attached, and the completed call is then ignored.
        If (Not (Me.GetDocumentKeywordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentKeywordsCompleted(Me, New GetDocumentKeywordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySets(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Returns the property sets for the path as one XmlNode. The Add, Update and Delete row
        ' calls below take the path in the same position.
        Dim results() As Object = Me.Invoke("GetPropertySets", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetPropertySets(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Arguments are matched by position to the GetPropertySets parameters.
        Return Me.BeginInvoke("GetPropertySets", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetPropertySets(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any fault from the property-set request before the cast runs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetPropertySetsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazily caches the property-set completion delegate for reuse by every later call.
        If (Me.GetPropertySetsOperationCompleted Is Nothing) Then
            Me.GetPropertySetsOperationCompleted = AddressOf Me.OnGetPropertySetsOperationCompleted
        End If
        Me.InvokeAsync("GetPropertySets", New Object() {AuthenticationTicket, Path}, Me.GetPropertySetsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPropertySetsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPropertySetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the raw outcome. Neither success nor the shape of the node is
            ' checked here.
            RaiseEvent GetPropertySetsCompleted(Me, New GetPropertySetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddPropertySetRow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddPropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String) As System.Xml.XmlNode
        ' xmlpset is sent as a plain string, so the serializer escapes any markup in it as text
        ' and does not embed it as XML elements. The caller must build it in the form the service
        ' parses.
        Dim results() As Object = Me.Invoke("AddPropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddPropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the three values in the order Ticket, Path, xmlpset, the same order as the
        ' blocking add.
        Return Me.BeginInvoke("AddPropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddPropertySetRow(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the add completes. The returned node is whatever the service sends back for
        ' the operation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String)
        ' Calls the four-argument overload with Nothing as the state object.
        Me.AddPropertySetRowAsync(AuthenticationTicket, Path, xmlpset, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal userState As Object)
        ' Keeps one delegate for every AddPropertySetRow Async call on this instance.
        If (Me.AddPropertySetRowOperationCompleted Is Nothing) Then
            Me.AddPropertySetRowOperationCompleted = AddressOf Me.OnAddPropertySetRowOperationCompleted
        End If
        ' Give each pending add a distinct non-null userState, or Nothing, because the base class
        ' refuses a state that a pending call still holds.
        Me.InvokeAsync("AddPropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, Me.AddPropertySetRowOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddPropertySetRowOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddPropertySetRowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw completion data into the add-specific event args.
            RaiseEvent AddPropertySetRowCompleted(Me, New AddPropertySetRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePropertySetRow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdatePropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String) As System.Xml.XmlNode
        ' Uses the same three-argument shape as AddPropertySetRow. Which row is changed depends on
        ' what xmlpset contains, which this method passes through unchanged.
        Dim results() As Object = Me.Invoke("UpdatePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdatePropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order must match UpdatePropertySetRow exactly, since values bind by position.
        Return Me.BeginInvoke("UpdatePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdatePropertySetRow(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure from the update and otherwise returns the node at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdatePropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String)
        ' Forwards Nothing as userState.
        Me.UpdatePropertySetRowAsync(AuthenticationTicket, Path, xmlpset, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdatePropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal userState As Object)
        ' The update delegate is built once and reused.
        If (Me.UpdatePropertySetRowOperationCompleted Is Nothing) Then
            Me.UpdatePropertySetRowOperationCompleted = AddressOf Me.OnUpdatePropertySetRowOperationCompleted
        End If
        ' Sends the same array shape as the blocking update, with completion routed through the
        ' cached delegate.
        Me.InvokeAsync("UpdatePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, Me.UpdatePropertySetRowOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdatePropertySetRowOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdatePropertySetRowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the four completion values into the update event args.
            RaiseEvent UpdatePropertySetRowCompleted(Me, New UpdatePropertySetRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetRow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String) As System.Xml.XmlNode
        ' The row to delete is described inside the xmlpset string. No separate key parameter
        ' exists, so the string must identify the row by itself.
        Dim results() As Object = Me.Invoke("DeletePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeletePropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keep this argument order in step with DeletePropertySetRow.
        Return Me.BeginInvoke("DeletePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeletePropertySetRow(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the delete finishes, rethrows its error if any, and returns element 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String)
        ' Supplies Nothing for the state argument.
        Me.DeletePropertySetRowAsync(AuthenticationTicket, Path, xmlpset, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal userState As Object)
        ' Caches the delete completion delegate on first use.
        If (Me.DeletePropertySetRowOperationCompleted Is Nothing) Then
            Me.DeletePropertySetRowOperationCompleted = AddressOf Me.OnDeletePropertySetRowOperationCompleted
        End If
        ' Completion reaches OnDeletePropertySetRowOperationCompleted through the captured
        ' synchronization context.
        Me.InvokeAsync("DeletePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, Me.DeletePropertySetRowOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeletePropertySetRowOperationCompleted(ByVal arg As Object)
        ' No subscriber means the outcome of the delete, success or error, is discarded.
        If (Not (Me.DeletePropertySetRowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeletePropertySetRowCompleted(Me, New DeletePropertySetRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOwner(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Asks for the owner of the item at Path. The result arrives as an XmlNode, not as a typed
        ' user.
        Dim results() As Object = Me.Invoke("GetOwner", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetOwner(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same name and order as GetOwner.
        Return Me.BeginInvoke("GetOwner", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetOwner(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must get the IAsyncResult from BeginGetOwner on this instance, and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOwnerAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Passes Nothing as the state object.
        Me.GetOwnerAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOwnerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Builds the owner completion delegate only once per instance.
        If (Me.GetOwnerOperationCompleted Is Nothing) Then
            Me.GetOwnerOperationCompleted = AddressOf Me.OnGetOwnerOperationCompleted
        End If
        Me.InvokeAsync("GetOwner", New Object() {AuthenticationTicket, Path}, Me.GetOwnerOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOwnerOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOwnerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw results to GetOwnerCompleted subscribers without looking at them.
            RaiseEvent GetOwnerCompleted(Me, New GetOwnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetOwner(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewOwnerUserName As String, ByVal ApplytoTree As Boolean) As System.Xml.XmlNode
        ' The new owner is named by user-name string, while the comment and log calls take integer
        ' IDs. ApplytoTree is sent as an xs:boolean, and what it changes beyond Path is decided by
        ' the service.
        Dim results() As Object = Me.Invoke("SetOwner", New Object() {AuthenticationTicket, Path, NewOwnerUserName, ApplytoTree})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginSetOwner(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewOwnerUserName As String, ByVal ApplytoTree As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same four values in the same order as SetOwner. asyncState comes back as the
        ' returned IAsyncResult's AsyncState.
        Return Me.BeginInvoke("SetOwner", New Object() {AuthenticationTicket, Path, NewOwnerUserName, ApplytoTree}, callback, asyncState)
    End Function
    
End Class
