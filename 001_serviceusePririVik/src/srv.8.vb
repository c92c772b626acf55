' Wraps remote SOAP operations on documents as methods of a client proxy: comments, associations,
' view and read logs, keywords and property sets. Callers pass an authentication ticket plus paths
' or IDs and get the server's reply back as an XmlNode. Most operations come in three forms that
' share one wire call: a blocking method built on Invoke, a Begin/End pair built on BeginInvoke
' and EndInvoke, and an event-based Async method. The Async method's reply flows through a private
' On...Completed handler into a public ...Completed event. Each operation name string and Object
' array order must match the proxy method's own name and parameter list.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentComments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentComments(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Invoke finds this proxy method by the string name to read its SoapDocumentMethod
        ' attribute, so the string must stay equal to the method's own name. The Object array is
        ' serialized in parameter order, here ticket then path. The call blocks until the reply
        ' arrives, and a SOAP fault from the server surfaces as a SoapException, not as a returned
        ' node.
        Dim results() As Object = Me.Invoke("GetDocumentComments", New Object() {AuthenticationTicket, Path})
        ' results holds the return value at index 0, followed by any out parameters, of which this
        ' method has none. CType passes a Nothing result through unchanged and throws
        ' InvalidCastException if element 0 is another type.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentComments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking. callback runs when the reply arrives, and
        ' asyncState comes back on the IAsyncResult, which must later be passed to
        ' EndGetDocumentComments to collect the node.
        Return Me.BeginInvoke("GetDocumentComments", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentComments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the request is still running and rethrows any error it hit, so
        ' failures on this path appear here rather than in BeginGetDocumentComments.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the reply the same way as the blocking method, so both paths yield the same node
        ' for the same server answer.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentCommentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with a Nothing user state. Several such calls can then be pending at once, but
        ' their completion events carry no state to tell them apart.
        Me.GetDocumentCommentsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentCommentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The completion delegate is created on first use and then kept in the field, so later
        ' calls reuse one delegate instead of building a new one per request.
        If (Me.GetDocumentCommentsOperationCompleted Is Nothing) Then
            Me.GetDocumentCommentsOperationCompleted = AddressOf Me.OnGetDocumentCommentsOperationCompleted
        End If
        ' InvokeAsync returns at once and later invokes the delegate through the synchronization
        ' context captured here, so in a UI application the event is raised on the calling UI
        ' thread. A non-Nothing userState must differ from that of every call still pending, or
        ' the base class rejects the request with an ArgumentException.
        Me.InvokeAsync("GetDocumentComments", New Object() {AuthenticationTicket, Path}, Me.GetDocumentCommentsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Takes the base class's InvokeCompletedEventArgs typed as Object, matching the
    ''' SendOrPostCallback signature stored in the delegate field.
    ''' </summary>
    Private Sub OnGetDocumentCommentsOperationCompleted(ByVal arg As Object)
        ' GetDocumentCommentsCompletedEvent is the hidden backing field VB creates for the event.
        ' When nobody has subscribed, the event arguments are not built and the reply is dropped.
        If (Not (Me.GetDocumentCommentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged, so a failed or
            ' cancelled request still raises the event, with Error or Cancelled set for the
            ' handler to check.
            RaiseEvent GetDocumentCommentsCompleted(Me, New GetDocumentCommentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociationTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssociationTypes(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' AssociationTypes sends only the ticket, so the parameter array has one element. As with
        ' the other operations, the string must equal the method name for Invoke's lookup to work.
        Dim results() As Object = Me.Invoke("AssociationTypes", New Object() {AuthenticationTicket})
        ' Element 0 is the reply node. A server reply with no body content gives Nothing here
        ' rather than an exception.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAssociationTypes(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same request as AssociationTypes without blocking; the returned IAsyncResult is the only
        ' handle EndAssociationTypes accepts.
        Return Me.BeginInvoke("AssociationTypes", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAssociationTypes(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Exceptions from the background request are rethrown by EndInvoke at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssociationTypesAsync(ByVal AuthenticationTicket As String)
        ' Forwards with a Nothing user state, which the base class allows for any number of
        ' concurrent calls.
        Me.AssociationTypesAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssociationTypesAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' The delegate is created once per proxy instance. All AssociationTypesAsync calls then
        ' share the OnAssociationTypesOperationCompleted callback.
        If (Me.AssociationTypesOperationCompleted Is Nothing) Then
            Me.AssociationTypesOperationCompleted = AddressOf Me.OnAssociationTypesOperationCompleted
        End If
        ' The callback passed here is the one just stored, and userState travels with the request
        ' until it reaches AssociationTypesCompletedEventArgs.
        Me.InvokeAsync("AssociationTypes", New Object() {AuthenticationTicket}, Me.AssociationTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssociationTypesOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field so that no event arguments are built when no handler is
        ' attached.
        If (Not (Me.AssociationTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives this proxy as sender, so one handler can serve several proxy
            ' instances and tell them apart.
            RaiseEvent AssociationTypesCompleted(Me, New AssociationTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssociateDocument(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociateWith_DocumentPath As String, ByVal AssociationTypeID As Integer) As System.Xml.XmlNode
        ' The array order is ticket, source path, target path, then the integer type;
        ' AssociationTypeID is boxed into the Object array. For example, AssociateDocument(t, "A",
        ' "B", 2) sends A as DocumentPath and B as AssociateWith_DocumentPath, so swapping the two
        ' paths sends a different request. The proxy does not check the ID.
        Dim results() As Object = Me.Invoke("AssociateDocument", New Object() {AuthenticationTicket, DocumentPath, AssociateWith_DocumentPath, AssociationTypeID})
        ' The reply is returned as a node rather than a Boolean, so any success or failure the
        ' server reports has to be read from its XML.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAssociateDocument(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociateWith_DocumentPath As String, ByVal AssociationTypeID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback and asyncState come after the four operation arguments and are not sent to the
        ' server; only the array reaches the request.
        Return Me.BeginInvoke("AssociateDocument", New Object() {AuthenticationTicket, DocumentPath, AssociateWith_DocumentPath, AssociationTypeID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAssociateDocument(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for and unpacks the reply started by BeginAssociateDocument, rethrowing any error
        ' from that request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssociateDocumentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociateWith_DocumentPath As String, ByVal AssociationTypeID As Integer)
        ' Forwards all four values unchanged and adds a Nothing user state.
        Me.AssociateDocumentAsync(AuthenticationTicket, DocumentPath, AssociateWith_DocumentPath, AssociationTypeID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssociateDocumentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociateWith_DocumentPath As String, ByVal AssociationTypeID As Integer, ByVal userState As Object)
        ' The delegate is stored so repeated AssociateDocumentAsync calls reuse one callback.
        If (Me.AssociateDocumentOperationCompleted Is Nothing) Then
            Me.AssociateDocumentOperationCompleted = AddressOf Me.OnAssociateDocumentOperationCompleted
        End If
        ' The Object array must keep the same order as in AssociateDocument, since the same SOAP
        ' method attribute applies to both.
        Me.InvokeAsync("AssociateDocument", New Object() {AuthenticationTicket, DocumentPath, AssociateWith_DocumentPath, AssociationTypeID}, Me.AssociateDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssociateDocumentOperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is not wrapped and the event is not raised.
        If (Not (Me.AssociateDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is copied from the base class's arguments, so SOAP faults reach the handler
            ' through the event, not as exceptions thrown from AssociateDocumentAsync.
            RaiseEvent AssociateDocumentCompleted(Me, New AssociateDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveAssociation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveAssociation(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociationWith_DocumentPath As String, ByVal IsReverseAssociation As Boolean) As System.Xml.XmlNode
        ' IsReverseAssociation is boxed and sent with the two paths. The proxy forwards it
        ' unchanged and does not check that any association exists between the paths.
        Dim results() As Object = Me.Invoke("RemoveAssociation", New Object() {AuthenticationTicket, DocumentPath, AssociationWith_DocumentPath, IsReverseAssociation})
        ' The reply node is returned as the server sent it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveAssociation(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociationWith_DocumentPath As String, ByVal IsReverseAssociation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of RemoveAssociation; the four operation values travel in the same
        ' order as the blocking call.
        Return Me.BeginInvoke("RemoveAssociation", New Object() {AuthenticationTicket, DocumentPath, AssociationWith_DocumentPath, IsReverseAssociation}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveAssociation(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult from BeginRemoveAssociation. EndInvoke rethrows errors
        ' from that request here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveAssociationAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociationWith_DocumentPath As String, ByVal IsReverseAssociation As Boolean)
        ' Adds a Nothing user state and forwards to the overload below.
        Me.RemoveAssociationAsync(AuthenticationTicket, DocumentPath, AssociationWith_DocumentPath, IsReverseAssociation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveAssociationAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociationWith_DocumentPath As String, ByVal IsReverseAssociation As Boolean, ByVal userState As Object)
        ' The callback field is filled on the first call only.
        If (Me.RemoveAssociationOperationCompleted Is Nothing) Then
            Me.RemoveAssociationOperationCompleted = AddressOf Me.OnRemoveAssociationOperationCompleted
        End If
        ' Returns before the server answers; the outcome arrives later through
        ' RemoveAssociationCompleted.
        Me.InvokeAsync("RemoveAssociation", New Object() {AuthenticationTicket, DocumentPath, AssociationWith_DocumentPath, IsReverseAssociation}, Me.RemoveAssociationOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveAssociationOperationCompleted(ByVal arg As Object)
        ' The reply is discarded when no handler is attached.
        If (Not (Me.RemoveAssociationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base class's results and status for the handler, together with this proxy
            ' as sender.
            RaiseEvent RemoveAssociationCompleted(Me, New RemoveAssociationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociatedDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssociatedDocuments(ByVal AuthenticationTicket As String, ByVal DocumentPath As String) As System.Xml.XmlNode
        ' Sends the ticket and one document path. The same two-argument shape as
        ' GetDocumentComments, but under a different operation name and SOAP action.
        Dim results() As Object = Me.Invoke("AssociatedDocuments", New Object() {AuthenticationTicket, DocumentPath})
        ' The node returned is the server's answer for DocumentPath.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAssociatedDocuments(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name and argument array match the blocking call, so both forms send the
        ' same SOAP message.
        Return Me.BeginInvoke("AssociatedDocuments", New Object() {AuthenticationTicket, DocumentPath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAssociatedDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks if the request is still running, then returns the node or rethrows the request's
        ' error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AssociatedDocumentsAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String)
        ' Forwards with no user state.
        Me.AssociatedDocumentsAsync(AuthenticationTicket, DocumentPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssociatedDocumentsAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal userState As Object)
        ' The delegate is created only when the field is still Nothing.
        If (Me.AssociatedDocumentsOperationCompleted Is Nothing) Then
            Me.AssociatedDocumentsOperationCompleted = AddressOf Me.OnAssociatedDocumentsOperationCompleted
        End If
        ' A non-Nothing userState must not already belong to another pending call on this proxy.
        Me.InvokeAsync("AssociatedDocuments", New Object() {AuthenticationTicket, DocumentPath}, Me.AssociatedDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssociatedDocumentsOperationCompleted(ByVal arg As Object)
        ' Uses the event's backing field to detect handlers.
        If (Not (Me.AssociatedDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is copied as well, so a cancelled request still raises this event.
            RaiseEvent AssociatedDocumentsCompleted(Me, New AssociatedDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddDocumentComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddDocumentComment(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentText As String) As System.Xml.XmlNode
        ' CommentText is placed after the path in the array. The proxy passes the text unchanged
        ' and does not limit its length or content.
        Dim results() As Object = Me.Invoke("AddDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentText})
        ' The node returned is the server's reply to the add request.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddDocumentComment(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three operation arguments as AddDocumentComment, followed by the callback and state
        ' that stay on the client.
        Return Me.BeginInvoke("AddDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentText}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddDocumentComment(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke surfaces any SOAP fault from the add request here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddDocumentCommentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentText As String)
        ' Forwards the text unchanged with a Nothing user state.
        Me.AddDocumentCommentAsync(AuthenticationTicket, DocumentPath, CommentText, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddDocumentCommentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentText As String, ByVal userState As Object)
        ' The callback delegate is created once and reused for later calls.
        If (Me.AddDocumentCommentOperationCompleted Is Nothing) Then
            Me.AddDocumentCommentOperationCompleted = AddressOf Me.OnAddDocumentCommentOperationCompleted
        End If
        ' Queues the request and returns. The result and any error reach
        ' AddDocumentCommentCompleted through the handler below.
        Me.InvokeAsync("AddDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentText}, Me.AddDocumentCommentOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddDocumentCommentOperationCompleted(ByVal arg As Object)
        ' Skips all work when the event has no subscribers.
        If (Not (Me.AddDocumentCommentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each raised event carries the UserState given to the matching
            ' AddDocumentCommentAsync call, which is how a handler matches replies to requests.
            RaiseEvent AddDocumentCommentCompleted(Me, New AddDocumentCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDocumentComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDocumentComment(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentAuthorID As Integer, ByVal CommentDate As Date) As System.Xml.XmlNode
        ' The comment is identified by author ID and date rather than by an identifier of its own.
        ' Both values are boxed, and XmlSerializer writes the Date as an xs:dateTime value.
        Dim results() As Object = Me.Invoke("DeleteDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentAuthorID, CommentDate})
        ' Returns the server's reply node, or Nothing if the reply held no node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDocumentComment(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentAuthorID As Integer, ByVal CommentDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps the four values in the same order as the blocking call.
        Return Me.BeginInvoke("DeleteDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentAuthorID, CommentDate}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDocumentComment(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any error from the delete request started by BeginDeleteDocumentComment.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentCommentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentAuthorID As Integer, ByVal CommentDate As Date)
        ' Forwards unchanged with a Nothing user state.
        Me.DeleteDocumentCommentAsync(AuthenticationTicket, DocumentPath, CommentAuthorID, CommentDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentCommentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentAuthorID As Integer, ByVal CommentDate As Date, ByVal userState As Object)
        ' The delegate is built on the first async delete and kept afterwards.
        If (Me.DeleteDocumentCommentOperationCompleted Is Nothing) Then
            Me.DeleteDocumentCommentOperationCompleted = AddressOf Me.OnDeleteDocumentCommentOperationCompleted
        End If
        ' Returns before the server answers; the reply arrives through
        ' DeleteDocumentCommentCompleted.
        Me.InvokeAsync("DeleteDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentAuthorID, CommentDate}, Me.DeleteDocumentCommentOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDocumentCommentOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the delete is not reported to the caller.
        If (Not (Me.DeleteDocumentCommentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed on, so the handler can tell a failed delete from a
            ' completed one.
            RaiseEvent DeleteDocumentCommentCompleted(Me, New DeleteDocumentCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentViewLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentViewLog(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends the ticket and the document path to the view-log operation.
        Dim results() As Object = Me.Invoke("GetDocumentViewLog", New Object() {AuthenticationTicket, Path})
        ' Unpacks element 0 of the results like the other blocking calls.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentViewLog(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form; the matching End method is the only way to read the result.
        Return Me.BeginInvoke("GetDocumentViewLog", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentViewLog(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for the request if needed and rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentViewLogAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with a Nothing user state.
        Me.GetDocumentViewLogAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentViewLogAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazy creation of the shared callback delegate.
        If (Me.GetDocumentViewLogOperationCompleted Is Nothing) Then
            Me.GetDocumentViewLogOperationCompleted = AddressOf Me.OnGetDocumentViewLogOperationCompleted
        End If
        ' userState is handed back in GetDocumentViewLogCompletedEventArgs.
        Me.InvokeAsync("GetDocumentViewLog", New Object() {AuthenticationTicket, Path}, Me.GetDocumentViewLogOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentViewLogOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached.
        If (Not (Me.GetDocumentViewLogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised through the synchronization context captured by InvokeAsync, not necessarily
            ' on the thread that receives the reply.
            RaiseEvent GetDocumentViewLogCompleted(Me, New GetDocumentViewLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentReadLogHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentReadLogHistory(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UserID As Integer) As System.Xml.XmlNode
        ' UserID is boxed after the path, so the array is ticket, path, user ID. Any integer is
        ' forwarded unchanged, including zero or negative values.
        Dim results() As Object = Me.Invoke("GetDocumentReadLogHistory", New Object() {AuthenticationTicket, Path, UserID})
        ' The reply node is returned as the server sent it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentReadLogHistory(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UserID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three operation values as the blocking call, in the same order.
        Return Me.BeginInvoke("GetDocumentReadLogHistory", New Object() {AuthenticationTicket, Path, UserID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentReadLogHistory(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any error from the read-log request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentReadLogHistoryAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UserID As Integer)
        ' Forwards with a Nothing user state.
        Me.GetDocumentReadLogHistoryAsync(AuthenticationTicket, Path, UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentReadLogHistoryAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UserID As Integer, ByVal userState As Object)
        ' The delegate field is filled once and then reused.
        If (Me.GetDocumentReadLogHistoryOperationCompleted Is Nothing) Then
            Me.GetDocumentReadLogHistoryOperationCompleted = AddressOf Me.OnGetDocumentReadLogHistoryOperationCompleted
        End If
        ' The integer UserID travels in the array exactly as in the blocking call.
        Me.InvokeAsync("GetDocumentReadLogHistory", New Object() {AuthenticationTicket, Path, UserID}, Me.GetDocumentReadLogHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentReadLogHistoryOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.GetDocumentReadLogHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the base class's result and status into the event arguments for this
            ' operation.
            RaiseEvent GetDocumentReadLogHistoryCompleted(Me, New GetDocumentReadLogHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentKeywords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentKeywords(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends the ticket and the path to the keyword operation.
        Dim results() As Object = Me.Invoke("GetDocumentKeywords", New Object() {AuthenticationTicket, Path})
        ' Element 0 carries the returned node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentKeywords(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form; pair it with EndGetDocumentKeywords.
        Return Me.BeginInvoke("GetDocumentKeywords", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentKeywords(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits if needed and rethrows any error from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentKeywordsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with a Nothing user state.
        Me.GetDocumentKeywordsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentKeywordsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The callback delegate is created only on the first async call.
        If (Me.GetDocumentKeywordsOperationCompleted Is Nothing) Then
            Me.GetDocumentKeywordsOperationCompleted = AddressOf Me.OnGetDocumentKeywordsOperationCompleted
        End If
        ' Returns at once, and the reply comes back through GetDocumentKeywordsCompleted.
        Me.InvokeAsync("GetDocumentKeywords", New Object() {AuthenticationTicket, Path}, Me.GetDocumentKeywordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentKeywordsOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field before doing any work.
        If (Not (Me.GetDocumentKeywordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each event carries this proxy as sender and the caller's userState.
            RaiseEvent GetDocumentKeywordsCompleted(Me, New GetDocumentKeywordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySets(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Callers of GetPropertySets wait on the calling thread until the server replies or a
        ' SoapException is thrown.
        Dim results() As Object = Me.Invoke("GetPropertySets", New Object() {AuthenticationTicket, Path})
        ' Returns the property-set reply node, or Nothing when element 0 is empty.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
End Class
