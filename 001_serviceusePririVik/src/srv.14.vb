' Client-side proxy methods that send SOAP document/literal requests over HTTP for document
' operations: uploads by handler or by raw content, email registration, server-side import and
' template-based creation. Each operation comes in three call styles, and all of them go through
' the base SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async pair through InvokeAsync. The Async style
' keeps one cached completion delegate per operation on the proxy instance. The base class calls
' that delegate when the response arrives, and the matching On...OperationCompleted handler wraps
' the results in a typed event args object and raises the Completed event. Every blocking and End
' method returns the first result element cast to XmlNode.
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
    ''' Completion callback for the UploadDocumentWithHandler operation. It is handed to InvokeAsync
    ''' as a SendOrPostCallback, so the base class posts it through the AsyncOperation captured when
    ''' the call began; a call started on a UI thread therefore finishes on that thread.
    ''' </summary>
    Private Sub OnUploadDocumentWithHandlerOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field so the typed args are built only when someone listens;
        ' with no handler attached, the response is dropped without further work.
        If (Not (Me.UploadDocumentWithHandlerCompletedEvent) Is Nothing) Then
            ' The base class always passes an InvokeCompletedEventArgs here, so the cast holds;
            ' any other argument would raise InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the deserialized return values, Error holds any fault or transport
            ' exception, Cancelled is set after CancelAsync, and UserState is the object the
            ' caller passed when starting the call.
            RaiseEvent UploadDocumentWithHandlerCompleted(Me, New UploadDocumentWithHandlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocumentWithHandler1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocumentWithHandler1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String) As System.Xml.XmlNode
        ' Invoke finds the method named by this string on the proxy type and reads its
        ' SoapDocumentMethod attribute to shape the wrapped request. The array items map to its
        ' parameters by position, so their order must match the signature exactly. A server fault
        ' is thrown here as SoapException, and a transport failure as WebException.
        Dim results() As Object = Me.Invoke("UploadDocumentWithHandler1", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments})
        ' Element 0 is the operation's return value; out parameters, if any existed, would follow
        ' it. CType leaves a missing result as Nothing rather than failing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocumentWithHandler1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once with an IAsyncResult. This method has no SOAP attribute of its own: the
        ' string names the blocking method, whose attribute and signature define the message.
        ' asyncState comes back later as the AsyncState of the returned IAsyncResult.
        Return Me.BeginInvoke("UploadDocumentWithHandler1", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocumentWithHandler1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke blocks until the response arrives if it is not already complete, and rethrows
        ' any failure from the call here. It must receive the IAsyncResult returned by the
        ' matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call: element 0 is the returned node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocumentWithHandler1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String)
        ' Passes Nothing as userState, so the completion event reports a UserState of Nothing and
        ' handlers cannot tell overlapping calls of this operation apart by state.
        Me.UploadDocumentWithHandler1Async(AuthenticationTicket, Path, UploadHandler, VersionComments, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocumentWithHandler1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal userState As Object)
        ' The delegate is created lazily, once per proxy instance, and then reused by every later
        ' Async call of this operation.
        If (Me.UploadDocumentWithHandler1OperationCompleted Is Nothing) Then
            Me.UploadDocumentWithHandler1OperationCompleted = AddressOf Me.OnUploadDocumentWithHandler1OperationCompleted
        End If
        ' Returns without waiting. When the response arrives, the base class calls the cached
        ' delegate with an InvokeCompletedEventArgs, so failures reach the handler through Error
        ' rather than being thrown from this line.
        Me.InvokeAsync("UploadDocumentWithHandler1", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments}, Me.UploadDocumentWithHandler1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for UploadDocumentWithHandler1. It turns the base class's generic args
    ''' into UploadDocumentWithHandler1CompletedEventArgs, carrying the same results, error, cancel
    ''' flag and state.
    ''' </summary>
    Private Sub OnUploadDocumentWithHandler1OperationCompleted(ByVal arg As Object)
        ' Skips building the args when no handler is attached to
        ' UploadDocumentWithHandler1Completed.
        If (Not (Me.UploadDocumentWithHandler1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocumentWithHandler1Completed(Me, New UploadDocumentWithHandler1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocumentWithHandler2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocumentWithHandler2(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal MPVersionMajor As Short, ByVal MPVersionMinor As Short, ByVal MPVersionRevision As Short) As System.Xml.XmlNode
        ' The three Short values are boxed into the array and written as separate xs:short
        ' elements after VersionComments. For example, 2, 5 and 1 go out in that order, as
        ' MPVersionMajor, MPVersionMinor and MPVersionRevision. The Short type keeps each value
        ' within -32768 to 32767.
        Dim results() As Object = Me.Invoke("UploadDocumentWithHandler2", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments, MPVersionMajor, MPVersionMinor, MPVersionRevision})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocumentWithHandler2(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal MPVersionMajor As Short, ByVal MPVersionMinor As Short, ByVal MPVersionRevision As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same seven-item array as the blocking call; the Begin method adds only callback and
        ' asyncState, and neither is sent to the server.
        Return Me.BeginInvoke("UploadDocumentWithHandler2", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments, MPVersionMajor, MPVersionMinor, MPVersionRevision}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocumentWithHandler2(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Any fault from the UploadDocumentWithHandler2 request is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocumentWithHandler2Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal MPVersionMajor As Short, ByVal MPVersionMinor As Short, ByVal MPVersionRevision As Short)
        ' Forwards to the overload below with no user state.
        Me.UploadDocumentWithHandler2Async(AuthenticationTicket, Path, UploadHandler, VersionComments, MPVersionMajor, MPVersionMinor, MPVersionRevision, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocumentWithHandler2Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal MPVersionMajor As Short, ByVal MPVersionMinor As Short, ByVal MPVersionRevision As Short, ByVal userState As Object)
        ' Lazily caches the completion delegate for UploadDocumentWithHandler2 on this instance.
        If (Me.UploadDocumentWithHandler2OperationCompleted Is Nothing) Then
            Me.UploadDocumentWithHandler2OperationCompleted = AddressOf Me.OnUploadDocumentWithHandler2OperationCompleted
        End If
        ' Starts the request; its outcome arrives only through
        ' OnUploadDocumentWithHandler2OperationCompleted.
        Me.InvokeAsync("UploadDocumentWithHandler2", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments, MPVersionMajor, MPVersionMinor, MPVersionRevision}, Me.UploadDocumentWithHandler2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises UploadDocumentWithHandler2Completed with typed args.
    ''' </summary>
    Private Sub OnUploadDocumentWithHandler2OperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadDocumentWithHandler2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocumentWithHandler2Completed(Me, New UploadDocumentWithHandler2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocument(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte) As System.Xml.XmlNode
        ' The base64Binary attribute makes the serializer write FileContent as base64 text. The
        ' payload grows by about four thirds, rounded up to a multiple of four characters: 10
        ' bytes become 16 characters, and 3,000,000 bytes become 4,000,000.
        Dim results() As Object = Me.Invoke("UploadDocument", New Object() {AuthenticationTicket, Path, FileContent})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' FileContent carries no base64 attribute here, but the message is shaped by the blocking
        ' UploadDocument signature named in the string, so the bytes still go out as base64.
        Return Me.BeginInvoke("UploadDocument", New Object() {AuthenticationTicket, Path, FileContent}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocument(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the UploadDocument request and returns the response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte)
        ' Forwards to the overload below with no user state.
        Me.UploadDocumentAsync(AuthenticationTicket, Path, FileContent, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal userState As Object)
        ' Lazily caches the completion delegate for UploadDocument on this instance.
        If (Me.UploadDocumentOperationCompleted Is Nothing) Then
            Me.UploadDocumentOperationCompleted = AddressOf Me.OnUploadDocumentOperationCompleted
        End If
        ' The byte array is placed in the argument array as a reference, so changing its contents
        ' before the request is written could alter what gets sent.
        Me.InvokeAsync("UploadDocument", New Object() {AuthenticationTicket, Path, FileContent}, Me.UploadDocumentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises UploadDocumentCompleted with typed args.
    ''' </summary>
    Private Sub OnUploadDocumentOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocumentCompleted(Me, New UploadDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocument1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocument1(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte, ByVal VersionComment As String) As System.Xml.XmlNode
        ' Like UploadDocument, with VersionComment added as a fourth element after the base64
        ' content.
        Dim results() As Object = Me.Invoke("UploadDocument1", New Object() {AuthenticationTicket, Path, FileContent, VersionComment})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocument1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Four-item array in the same order as the blocking signature; only that order decides
        ' which element each value fills.
        Return Me.BeginInvoke("UploadDocument1", New Object() {AuthenticationTicket, Path, FileContent, VersionComment}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocument1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the UploadDocument1 request and returns the response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocument1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String)
        ' Forwards to the overload below with no user state.
        Me.UploadDocument1Async(AuthenticationTicket, Path, FileContent, VersionComment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocument1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal userState As Object)
        ' Lazily caches the completion delegate for UploadDocument1 on this instance.
        If (Me.UploadDocument1OperationCompleted Is Nothing) Then
            Me.UploadDocument1OperationCompleted = AddressOf Me.OnUploadDocument1OperationCompleted
        End If
        ' Starts the UploadDocument1 request without blocking.
        Me.InvokeAsync("UploadDocument1", New Object() {AuthenticationTicket, Path, FileContent, VersionComment}, Me.UploadDocument1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises UploadDocument1Completed with typed args.
    ''' </summary>
    Private Sub OnUploadDocument1OperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadDocument1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocument1Completed(Me, New UploadDocument1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocument2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocument2(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte, ByVal Checkout As Boolean) As System.Xml.XmlNode
        ' Checkout is written as an xs:boolean element, with the text "true" or "false", after the
        ' base64 content.
        Dim results() As Object = Me.Invoke("UploadDocument2", New Object() {AuthenticationTicket, Path, FileContent, Checkout})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocument2(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal Checkout As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of UploadDocument2; the array must keep Checkout in fourth place.
        Return Me.BeginInvoke("UploadDocument2", New Object() {AuthenticationTicket, Path, FileContent, Checkout}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocument2(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the UploadDocument2 request and returns the response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocument2Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal Checkout As Boolean)
        ' Forwards to the overload below with no user state.
        Me.UploadDocument2Async(AuthenticationTicket, Path, FileContent, Checkout, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocument2Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal Checkout As Boolean, ByVal userState As Object)
        ' Lazily caches the completion delegate for UploadDocument2 on this instance.
        If (Me.UploadDocument2OperationCompleted Is Nothing) Then
            Me.UploadDocument2OperationCompleted = AddressOf Me.OnUploadDocument2OperationCompleted
        End If
        ' Starts the UploadDocument2 request without blocking.
        Me.InvokeAsync("UploadDocument2", New Object() {AuthenticationTicket, Path, FileContent, Checkout}, Me.UploadDocument2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises UploadDocument2Completed with typed args.
    ''' </summary>
    Private Sub OnUploadDocument2OperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadDocument2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocument2Completed(Me, New UploadDocument2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocument3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocument3(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal Checkout As Boolean) As System.Xml.XmlNode
        ' Combines the VersionComment of UploadDocument1 with the Checkout flag of
        ' UploadDocument2. The five elements are sent in this order: ticket, path, base64 content,
        ' comment, flag.
        Dim results() As Object = Me.Invoke("UploadDocument3", New Object() {AuthenticationTicket, Path, FileContent, VersionComment, Checkout})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocument3(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal Checkout As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of UploadDocument3, using the same five-item order.
        Return Me.BeginInvoke("UploadDocument3", New Object() {AuthenticationTicket, Path, FileContent, VersionComment, Checkout}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocument3(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the UploadDocument3 request and returns the response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocument3Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal Checkout As Boolean)
        ' Forwards to the overload below with no user state.
        Me.UploadDocument3Async(AuthenticationTicket, Path, FileContent, VersionComment, Checkout, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocument3Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal Checkout As Boolean, ByVal userState As Object)
        ' Lazily caches the completion delegate for UploadDocument3 on this instance.
        If (Me.UploadDocument3OperationCompleted Is Nothing) Then
            Me.UploadDocument3OperationCompleted = AddressOf Me.OnUploadDocument3OperationCompleted
        End If
        ' Starts the UploadDocument3 request without blocking.
        Me.InvokeAsync("UploadDocument3", New Object() {AuthenticationTicket, Path, FileContent, VersionComment, Checkout}, Me.UploadDocument3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises UploadDocument3Completed with typed args.
    ''' </summary>
    Private Sub OnUploadDocument3OperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadDocument3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocument3Completed(Me, New UploadDocument3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegisterEmail(ByVal AuthenticationTicket As String, ByVal TargetPath As String, ByVal Senders As String, ByVal Recipients As String, ByVal CCAddress As String, ByVal BCCAddress As String, ByVal SentDate As Date, ByVal Subject As String, ByVal header As String, ByVal htmlBody As String, ByVal textBody As String, ByVal AttachmentHandlers As String) As System.Xml.XmlNode
        ' Twelve values are sent, one element each, in signature order. SentDate is written as
        ' xs:dateTime, and since Date is a value type it can never be omitted: an unset Date still
        ' goes out as midnight on 1 January of year 1. Its DateTimeKind decides whether an offset
        ' is written. The address and attachment fields are each a single string, sent as is
        ' without being split or checked by the proxy.
        Dim results() As Object = Me.Invoke("RegisterEmail", New Object() {AuthenticationTicket, TargetPath, Senders, Recipients, CCAddress, BCCAddress, SentDate, Subject, header, htmlBody, textBody, AttachmentHandlers})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRegisterEmail(ByVal AuthenticationTicket As String, ByVal TargetPath As String, ByVal Senders As String, ByVal Recipients As String, ByVal CCAddress As String, ByVal BCCAddress As String, ByVal SentDate As Date, ByVal Subject As String, ByVal header As String, ByVal htmlBody As String, ByVal textBody As String, ByVal AttachmentHandlers As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin array must match the twelve-item order of the blocking call; moving any two
        ' string items would silently swap their values on the wire, because all of them are
        ' String.
        Return Me.BeginInvoke("RegisterEmail", New Object() {AuthenticationTicket, TargetPath, Senders, Recipients, CCAddress, BCCAddress, SentDate, Subject, header, htmlBody, textBody, AttachmentHandlers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRegisterEmail(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the RegisterEmail request and returns the response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RegisterEmailAsync(ByVal AuthenticationTicket As String, ByVal TargetPath As String, ByVal Senders As String, ByVal Recipients As String, ByVal CCAddress As String, ByVal BCCAddress As String, ByVal SentDate As Date, ByVal Subject As String, ByVal header As String, ByVal htmlBody As String, ByVal textBody As String, ByVal AttachmentHandlers As String)
        ' Forwards to the overload below with no user state, passing all twelve values through
        ' unchanged.
        Me.RegisterEmailAsync(AuthenticationTicket, TargetPath, Senders, Recipients, CCAddress, BCCAddress, SentDate, Subject, header, htmlBody, textBody, AttachmentHandlers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegisterEmailAsync(ByVal AuthenticationTicket As String, ByVal TargetPath As String, ByVal Senders As String, ByVal Recipients As String, ByVal CCAddress As String, ByVal BCCAddress As String, ByVal SentDate As Date, ByVal Subject As String, ByVal header As String, ByVal htmlBody As String, ByVal textBody As String, ByVal AttachmentHandlers As String, ByVal userState As Object)
        ' Lazily caches the completion delegate for RegisterEmail on this instance.
        If (Me.RegisterEmailOperationCompleted Is Nothing) Then
            Me.RegisterEmailOperationCompleted = AddressOf Me.OnRegisterEmailOperationCompleted
        End If
        ' Starts the RegisterEmail request without blocking; the outcome arrives only through
        ' OnRegisterEmailOperationCompleted.
        Me.InvokeAsync("RegisterEmail", New Object() {AuthenticationTicket, TargetPath, Senders, Recipients, CCAddress, BCCAddress, SentDate, Subject, header, htmlBody, textBody, AttachmentHandlers}, Me.RegisterEmailOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises RegisterEmailCompleted with typed args.
    ''' </summary>
    Private Sub OnRegisterEmailOperationCompleted(ByVal arg As Object)
        If (Not (Me.RegisterEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RegisterEmailCompleted(Me, New RegisterEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerSideImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerSideImport(ByVal AuthenticationTicket As String, ByVal BaseServerSidePath As String, ByVal Items As String, ByVal TargetIRPath As String) As System.Xml.XmlNode
        ' Items travels as one text element; the proxy does not parse or split it.
        ' BaseServerSidePath and TargetIRPath are plain strings as well, passed through unchanged.
        Dim results() As Object = Me.Invoke("ServerSideImport", New Object() {AuthenticationTicket, BaseServerSidePath, Items, TargetIRPath})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginServerSideImport(ByVal AuthenticationTicket As String, ByVal BaseServerSidePath As String, ByVal Items As String, ByVal TargetIRPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of ServerSideImport, using the same four-item order.
        Return Me.BeginInvoke("ServerSideImport", New Object() {AuthenticationTicket, BaseServerSidePath, Items, TargetIRPath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndServerSideImport(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the ServerSideImport request and returns the response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ServerSideImportAsync(ByVal AuthenticationTicket As String, ByVal BaseServerSidePath As String, ByVal Items As String, ByVal TargetIRPath As String)
        ' Forwards to the overload below with no user state.
        Me.ServerSideImportAsync(AuthenticationTicket, BaseServerSidePath, Items, TargetIRPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ServerSideImportAsync(ByVal AuthenticationTicket As String, ByVal BaseServerSidePath As String, ByVal Items As String, ByVal TargetIRPath As String, ByVal userState As Object)
        ' Lazily caches the completion delegate for ServerSideImport on this instance.
        If (Me.ServerSideImportOperationCompleted Is Nothing) Then
            Me.ServerSideImportOperationCompleted = AddressOf Me.OnServerSideImportOperationCompleted
        End If
        ' Starts the ServerSideImport request without blocking.
        Me.InvokeAsync("ServerSideImport", New Object() {AuthenticationTicket, BaseServerSidePath, Items, TargetIRPath}, Me.ServerSideImportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises ServerSideImportCompleted with typed args.
    ''' </summary>
    Private Sub OnServerSideImportOperationCompleted(ByVal arg As Object)
        If (Not (Me.ServerSideImportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ServerSideImportCompleted(Me, New ServerSideImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateDocumentUsingTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateDocumentUsingTemplate(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal TemplatePath As String, ByVal xmlContent As String) As System.Xml.XmlNode
        ' xmlContent is a String, so the serializer escapes it as text instead of embedding it as
        ' child elements. For example, "<a>1</a>" is sent as "&lt;a&gt;1&lt;/a&gt;" and comes back
        ' as the original string when the receiver reads the element.
        Dim results() As Object = Me.Invoke("CreateDocumentUsingTemplate", New Object() {AuthenticationTicket, Path, TemplatePath, xmlContent})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateDocumentUsingTemplate(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal TemplatePath As String, ByVal xmlContent As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of CreateDocumentUsingTemplate; xmlContent is escaped the same way.
        Return Me.BeginInvoke("CreateDocumentUsingTemplate", New Object() {AuthenticationTicket, Path, TemplatePath, xmlContent}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateDocumentUsingTemplate(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the CreateDocumentUsingTemplate request and returns the response
        ' node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateDocumentUsingTemplateAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal TemplatePath As String, ByVal xmlContent As String)
        ' Forwards to the overload below with no user state.
        Me.CreateDocumentUsingTemplateAsync(AuthenticationTicket, Path, TemplatePath, xmlContent, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateDocumentUsingTemplateAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal TemplatePath As String, ByVal xmlContent As String, ByVal userState As Object)
        ' Lazily caches a delegate bound to OnCreateDocumentUsingTemplateOperationCompleted on
        ' this instance.
        If (Me.CreateDocumentUsingTemplateOperationCompleted Is Nothing) Then
            Me.CreateDocumentUsingTemplateOperationCompleted = AddressOf Me.OnCreateDocumentUsingTemplateOperationCompleted
        End If
        ' Starts the request without blocking; the cached delegate receives the outcome once the
        ' response arrives.
        Me.InvokeAsync("CreateDocumentUsingTemplate", New Object() {AuthenticationTicket, Path, TemplatePath, xmlContent}, Me.CreateDocumentUsingTemplateOperationCompleted, userState)
    End Sub
    
End Class
