' Builds a client-side SOAP proxy that sends document-style, literal, wrapped requests to remote
' operations on the tempuri.org namespace and returns each response as an XmlNode. The operations
' upload byte content to a path, create a document from a template, register an email, import
' server-side items, lock and unlock paths, and empty or purge a recycle bin. Each operation has a
' blocking call, a Begin/End pair and event-based Async overloads, and all of them pass the
' operation name and an ordered argument array to the base class's Invoke, BeginInvoke/EndInvoke
' or InvokeAsync. The Async path keeps one completion delegate per operation in a field, creates
' it on first use, and reports results by raising a matching Completed event.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocument1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocument1(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte, ByVal VersionComment As String) As System.Xml.XmlNode
        ' Invoke looks up the SOAP metadata of the method whose name matches this string, so
        ' "UploadDocument1" must stay identical to the method name. The array elements are matched
        ' by position to the declared parameters, so their order must follow the signature. The
        ' calling thread blocks until the response arrives, and a SOAP fault from the server
        ' surfaces here as an exception rather than as a return value.
        Dim results() As Object = Me.Invoke("UploadDocument1", New Object() {AuthenticationTicket, Path, FileContent, VersionComment})
        ' The wrapped response is unpacked into an object array whose first slot holds the return
        ' value. No parameter is ByRef, so only slot 0 is read. An empty response element yields
        ' Nothing, which CType passes through unchanged.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocument1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This method has no SOAP attribute of its own. Passing the same operation name makes
        ' BeginInvoke reuse the metadata of UploadDocument1, including the base64Binary encoding
        ' of FileContent. The returned IAsyncResult must later go to EndUploadDocument1 on this
        ' same instance to collect the result.
        Return Me.BeginInvoke("UploadDocument1", New Object() {AuthenticationTicket, Path, FileContent, VersionComment}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocument1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the request is still running and rethrows any failure, so errors from
        ' the Begin call appear here and not in the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocument1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String)
        ' Nothing is passed as the user state, so completion handlers see Nothing in UserState and
        ' cannot tell apart several calls made through this overload.
        Me.UploadDocument1Async(AuthenticationTicket, Path, FileContent, VersionComment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocument1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later calls
        ' reuse one delegate instead of allocating a new one each time.
        If (Me.UploadDocument1OperationCompleted Is Nothing) Then
            Me.UploadDocument1OperationCompleted = AddressOf Me.OnUploadDocument1OperationCompleted
        End If
        ' InvokeAsync returns at once. When the request finishes, the base class calls the stored
        ' delegate with an InvokeCompletedEventArgs. The call is posted through the
        ' synchronization context captured here, so a UI caller receives the completion on its own
        ' thread.
        Me.InvokeAsync("UploadDocument1", New Object() {AuthenticationTicket, Path, FileContent, VersionComment}, Me.UploadDocument1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class's untyped completion callback to the typed UploadDocument1Completed
    ''' event.
    ''' </summary>
    Private Sub OnUploadDocument1OperationCompleted(ByVal arg As Object)
        ' UploadDocument1CompletedEvent is the hidden delegate field that Visual Basic declares
        ' for the UploadDocument1Completed event. When no handler is attached, the result is
        ' dropped without building event arguments.
        If (Not (Me.UploadDocument1CompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync handing this argument type to the callback; invoking
            ' the method with any other object would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, not an unpacked node, is passed on together with Error and
            ' Cancelled. A failed call does not throw here, so handlers must check Error to detect
            ' the failure.
            RaiseEvent UploadDocument1Completed(Me, New UploadDocument1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocument2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocument2(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte, ByVal Checkout As Boolean) As System.Xml.XmlNode
        ' Checkout is serialized as an xs:boolean element. This operation sends no version
        ' comment, and the four slots must keep the order of the signature.
        Dim results() As Object = Me.Invoke("UploadDocument2", New Object() {AuthenticationTicket, Path, FileContent, Checkout})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocument2(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal Checkout As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' FileContent carries no base64Binary attribute here, yet the bytes are encoded the same
        ' way because the metadata is taken from UploadDocument2 through the operation name.
        Return Me.BeginInvoke("UploadDocument2", New Object() {AuthenticationTicket, Path, FileContent, Checkout}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocument2(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' The IAsyncResult must come from BeginUploadDocument2. The cast in the next line assumes
        ' that slot 0 holds an XmlNode or Nothing.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocument2Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal Checkout As Boolean)
        ' Forwards to the overload that takes a user state, with Nothing as that state.
        Me.UploadDocument2Async(AuthenticationTicket, Path, FileContent, Checkout, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocument2Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal Checkout As Boolean, ByVal userState As Object)
        ' Each operation has its own completion field, so handlers of one operation never receive
        ' another operation's results.
        If (Me.UploadDocument2OperationCompleted Is Nothing) Then
            Me.UploadDocument2OperationCompleted = AddressOf Me.OnUploadDocument2OperationCompleted
        End If
        ' The argument order here must match the blocking UploadDocument2, because InvokeAsync
        ' resolves the same metadata by name.
        Me.InvokeAsync("UploadDocument2", New Object() {AuthenticationTicket, Path, FileContent, Checkout}, Me.UploadDocument2OperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadDocument2OperationCompleted(ByVal arg As Object)
        ' If no handler is attached, nothing is raised and the completion is ignored.
        If (Not (Me.UploadDocument2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the call was cancelled before it completed. In that case
            ' handlers should not read any result.
            RaiseEvent UploadDocument2Completed(Me, New UploadDocument2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocument3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocument3(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal Checkout As Boolean) As System.Xml.XmlNode
        ' Sends five values, combining the version comment of UploadDocument1 with the checkout
        ' flag of UploadDocument2. Leaving a value out of the array would shift every later
        ' parameter onto the wrong element.
        Dim results() As Object = Me.Invoke("UploadDocument3", New Object() {AuthenticationTicket, Path, FileContent, VersionComment, Checkout})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUploadDocument3(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal Checkout As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same name string as the blocking method, so the request body is identical to
        ' the one UploadDocument3 would send.
        Return Me.BeginInvoke("UploadDocument3", New Object() {AuthenticationTicket, Path, FileContent, VersionComment, Checkout}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUploadDocument3(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Any exception from the asynchronous request is raised by this call, so callers should
        ' wrap EndUploadDocument3 rather than the callback body.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadDocument3Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal Checkout As Boolean)
        ' Forwards with a Nothing user state to the six-argument overload.
        Me.UploadDocument3Async(AuthenticationTicket, Path, FileContent, VersionComment, Checkout, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadDocument3Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal VersionComment As String, ByVal Checkout As Boolean, ByVal userState As Object)
        ' A delegate assigned to UploadDocument3OperationCompleted before the first call would be
        ' kept and used in place of the default handler.
        If (Me.UploadDocument3OperationCompleted Is Nothing) Then
            Me.UploadDocument3OperationCompleted = AddressOf Me.OnUploadDocument3OperationCompleted
        End If
        ' The user state is carried through unchanged and returned in the completion arguments,
        ' which lets callers match each completion to its request.
        Me.InvokeAsync("UploadDocument3", New Object() {AuthenticationTicket, Path, FileContent, VersionComment, Checkout}, Me.UploadDocument3OperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadDocument3OperationCompleted(ByVal arg As Object)
        ' Skips building UploadDocument3CompletedEventArgs when no handler is attached.
        If (Not (Me.UploadDocument3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied from the base arguments, and Results still
            ' holds the response in slot 0.
            RaiseEvent UploadDocument3Completed(Me, New UploadDocument3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegisterEmail(ByVal AuthenticationTicket As String, ByVal TargetPath As String, ByVal Senders As String, ByVal Recipients As String, ByVal CCAddress As String, ByVal BCCAddress As String, ByVal SentDate As Date, ByVal Subject As String, ByVal header As String, ByVal htmlBody As String, ByVal textBody As String, ByVal AttachmentHandlers As String) As System.Xml.XmlNode
        ' Sends twelve values in a fixed order. SentDate is serialized as an xs:dateTime element,
        ' while addresses, headers and bodies go out as plain strings without client-side
        ' splitting or checks. Swapping two String arguments, such as htmlBody and textBody,
        ' compiles without error and would go unnoticed.
        Dim results() As Object = Me.Invoke("RegisterEmail", New Object() {AuthenticationTicket, TargetPath, Senders, Recipients, CCAddress, BCCAddress, SentDate, Subject, header, htmlBody, textBody, AttachmentHandlers})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRegisterEmail(ByVal AuthenticationTicket As String, ByVal TargetPath As String, ByVal Senders As String, ByVal Recipients As String, ByVal CCAddress As String, ByVal BCCAddress As String, ByVal SentDate As Date, ByVal Subject As String, ByVal header As String, ByVal htmlBody As String, ByVal textBody As String, ByVal AttachmentHandlers As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Repeats the twelve-element array of RegisterEmail, followed by callback and asyncState.
        ' Any change to the parameter list must be made in the blocking, Begin and Async forms
        ' together.
        Return Me.BeginInvoke("RegisterEmail", New Object() {AuthenticationTicket, TargetPath, Senders, Recipients, CCAddress, BCCAddress, SentDate, Subject, header, htmlBody, textBody, AttachmentHandlers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRegisterEmail(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' The result is the response node of RegisterEmail, or an exception if the request failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RegisterEmailAsync(ByVal AuthenticationTicket As String, ByVal TargetPath As String, ByVal Senders As String, ByVal Recipients As String, ByVal CCAddress As String, ByVal BCCAddress As String, ByVal SentDate As Date, ByVal Subject As String, ByVal header As String, ByVal htmlBody As String, ByVal textBody As String, ByVal AttachmentHandlers As String)
        ' Passes all twelve values on unchanged, adding Nothing as the user state.
        Me.RegisterEmailAsync(AuthenticationTicket, TargetPath, Senders, Recipients, CCAddress, BCCAddress, SentDate, Subject, header, htmlBody, textBody, AttachmentHandlers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegisterEmailAsync(ByVal AuthenticationTicket As String, ByVal TargetPath As String, ByVal Senders As String, ByVal Recipients As String, ByVal CCAddress As String, ByVal BCCAddress As String, ByVal SentDate As Date, ByVal Subject As String, ByVal header As String, ByVal htmlBody As String, ByVal textBody As String, ByVal AttachmentHandlers As String, ByVal userState As Object)
        ' The delegate is created lazily, as in the other operations, and stored for reuse by
        ' later RegisterEmail calls.
        If (Me.RegisterEmailOperationCompleted Is Nothing) Then
            Me.RegisterEmailOperationCompleted = AddressOf Me.OnRegisterEmailOperationCompleted
        End If
        ' The array built here must match the order used by RegisterEmail and BeginRegisterEmail,
        ' since all three rely on the same metadata.
        Me.InvokeAsync("RegisterEmail", New Object() {AuthenticationTicket, TargetPath, Senders, Recipients, CCAddress, BCCAddress, SentDate, Subject, header, htmlBody, textBody, AttachmentHandlers}, Me.RegisterEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegisterEmailOperationCompleted(ByVal arg As Object)
        ' Completion is only forwarded when a RegisterEmailCompleted handler is attached.
        If (Not (Me.RegisterEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the Results array and must check Error and Cancelled before using
            ' slot 0.
            RaiseEvent RegisterEmailCompleted(Me, New RegisterEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerSideImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerSideImport(ByVal AuthenticationTicket As String, ByVal BaseServerSidePath As String, ByVal Items As String, ByVal TargetIRPath As String) As System.Xml.XmlNode
        ' Sends four strings that the proxy passes through without interpreting them. Their
        ' positions in the array decide which element each value is written into.
        Dim results() As Object = Me.Invoke("ServerSideImport", New Object() {AuthenticationTicket, BaseServerSidePath, Items, TargetIRPath})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginServerSideImport(ByVal AuthenticationTicket As String, ByVal BaseServerSidePath As String, ByVal Items As String, ByVal TargetIRPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke starts the same four-string request without blocking, and callback is called
        ' when it ends.
        Return Me.BeginInvoke("ServerSideImport", New Object() {AuthenticationTicket, BaseServerSidePath, Items, TargetIRPath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndServerSideImport(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Call this once for each BeginServerSideImport; its result is the response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ServerSideImportAsync(ByVal AuthenticationTicket As String, ByVal BaseServerSidePath As String, ByVal Items As String, ByVal TargetIRPath As String)
        ' Forwards with Nothing as the user state.
        Me.ServerSideImportAsync(AuthenticationTicket, BaseServerSidePath, Items, TargetIRPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ServerSideImportAsync(ByVal AuthenticationTicket As String, ByVal BaseServerSidePath As String, ByVal Items As String, ByVal TargetIRPath As String, ByVal userState As Object)
        ' Prepares the completion delegate on first use.
        If (Me.ServerSideImportOperationCompleted Is Nothing) Then
            Me.ServerSideImportOperationCompleted = AddressOf Me.OnServerSideImportOperationCompleted
        End If
        ' Starts the request and returns at once; the result arrives through
        ' ServerSideImportCompleted.
        Me.InvokeAsync("ServerSideImport", New Object() {AuthenticationTicket, BaseServerSidePath, Items, TargetIRPath}, Me.ServerSideImportOperationCompleted, userState)
    End Sub
    
    Private Sub OnServerSideImportOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden delegate field to see whether any handler is attached.
        If (Not (Me.ServerSideImportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base arguments in the typed ServerSideImportCompletedEventArgs before
            ' raising the event.
            RaiseEvent ServerSideImportCompleted(Me, New ServerSideImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateDocumentUsingTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateDocumentUsingTemplate(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal TemplatePath As String, ByVal xmlContent As String) As System.Xml.XmlNode
        ' xmlContent is sent as an ordinary string, so the serializer escapes its markup as text
        ' instead of embedding it as XML elements.
        Dim results() As Object = Me.Invoke("CreateDocumentUsingTemplate", New Object() {AuthenticationTicket, Path, TemplatePath, xmlContent})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateDocumentUsingTemplate(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal TemplatePath As String, ByVal xmlContent As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as CreateDocumentUsingTemplate; the name string selects that
        ' method's metadata.
        Return Me.BeginInvoke("CreateDocumentUsingTemplate", New Object() {AuthenticationTicket, Path, TemplatePath, xmlContent}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateDocumentUsingTemplate(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the asynchronous request and otherwise returns slot 0 as an
        ' XmlNode.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateDocumentUsingTemplateAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal TemplatePath As String, ByVal xmlContent As String)
        ' Forwards to the overload that takes a user state.
        Me.CreateDocumentUsingTemplateAsync(AuthenticationTicket, Path, TemplatePath, xmlContent, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateDocumentUsingTemplateAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal TemplatePath As String, ByVal xmlContent As String, ByVal userState As Object)
        ' Creates the delegate only once for this proxy instance.
        If (Me.CreateDocumentUsingTemplateOperationCompleted Is Nothing) Then
            Me.CreateDocumentUsingTemplateOperationCompleted = AddressOf Me.OnCreateDocumentUsingTemplateOperationCompleted
        End If
        ' Completion arrives on the captured synchronization context through the stored delegate.
        Me.InvokeAsync("CreateDocumentUsingTemplate", New Object() {AuthenticationTicket, Path, TemplatePath, xmlContent}, Me.CreateDocumentUsingTemplateOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateDocumentUsingTemplateOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.CreateDocumentUsingTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState on unchanged.
            RaiseEvent CreateDocumentUsingTemplateCompleted(Me, New CreateDocumentUsingTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Lock(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends only the ticket and the path, in that order.
        Dim results() As Object = Me.Invoke("Lock", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginLock(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts Lock asynchronously; pair it with EndLock on this instance.
        Return Me.BeginInvoke("Lock", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndLock(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the Lock request completes, then returns its response or throws its
        ' failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LockAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Uses Nothing as the user state.
        Me.LockAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LockAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazy creation of the Lock completion delegate, reused by later calls.
        If (Me.LockOperationCompleted Is Nothing) Then
            Me.LockOperationCompleted = AddressOf Me.OnLockOperationCompleted
        End If
        ' The completion is reported through LockCompleted.
        Me.InvokeAsync("Lock", New Object() {AuthenticationTicket, Path}, Me.LockOperationCompleted, userState)
    End Sub
    
    Private Sub OnLockOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.LockCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed arguments from the base completion data.
            RaiseEvent LockCompleted(Me, New LockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UnLock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UnLock(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal force As Boolean) As System.Xml.XmlNode
        ' force is a Boolean written as an xs:boolean element after the path. The proxy does not
        ' read it; the server alone decides what it means.
        Dim results() As Object = Me.Invoke("UnLock", New Object() {AuthenticationTicket, Path, force})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUnLock(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal force As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-value array as UnLock, plus callback and state.
        Return Me.BeginInvoke("UnLock", New Object() {AuthenticationTicket, Path, force}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUnLock(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Returns the UnLock response, or throws the failure of the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UnLockAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal force As Boolean)
        ' Forwards with Nothing as the user state.
        Me.UnLockAsync(AuthenticationTicket, Path, force, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnLockAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal force As Boolean, ByVal userState As Object)
        ' Creates the UnLock completion delegate on first use.
        If (Me.UnLockOperationCompleted Is Nothing) Then
            Me.UnLockOperationCompleted = AddressOf Me.OnUnLockOperationCompleted
        End If
        ' Sends the three values without blocking.
        Me.InvokeAsync("UnLock", New Object() {AuthenticationTicket, Path, force}, Me.UnLockOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnLockOperationCompleted(ByVal arg As Object)
        ' Forwards the completion only when a handler is attached.
        If (Not (Me.UnLockCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through so handlers can tell failure from success.
            RaiseEvent UnLockCompleted(Me, New UnLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmptyRecycleBin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EmptyRecycleBin(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' The array holds a single element, the ticket, and the operation takes no other input.
        Dim results() As Object = Me.Invoke("EmptyRecycleBin", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginEmptyRecycleBin(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts EmptyRecycleBin without blocking; the result is collected by EndEmptyRecycleBin.
        Return Me.BeginInvoke("EmptyRecycleBin", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndEmptyRecycleBin(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the request and returns slot 0 of the response.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EmptyRecycleBinAsync(ByVal AuthenticationTicket As String)
        ' Forwards with Nothing as the user state.
        Me.EmptyRecycleBinAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmptyRecycleBinAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it for later calls.
        If (Me.EmptyRecycleBinOperationCompleted Is Nothing) Then
            Me.EmptyRecycleBinOperationCompleted = AddressOf Me.OnEmptyRecycleBinOperationCompleted
        End If
        ' Returns at once; the outcome is raised through EmptyRecycleBinCompleted.
        Me.InvokeAsync("EmptyRecycleBin", New Object() {AuthenticationTicket}, Me.EmptyRecycleBinOperationCompleted, userState)
    End Sub
    
    Private Sub OnEmptyRecycleBinOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached.
        If (Not (Me.EmptyRecycleBinCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw Results array on; slot 0 holds the response node.
            RaiseEvent EmptyRecycleBinCompleted(Me, New EmptyRecycleBinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurgeRecycleBinItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PurgeRecycleBinItem(ByVal AuthenticationTicket As String, ByVal ItemHandler As String) As System.Xml.XmlNode
        ' Sends the ticket and ItemHandler in the order of the signature, and returns the response
        ' node from slot 0.
        Dim results() As Object = Me.Invoke("PurgeRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginPurgeRecycleBinItem(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string selects PurgeRecycleBinItem's metadata, so the request matches the
        ' blocking call.
        Return Me.BeginInvoke("PurgeRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPurgeRecycleBinItem(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the purge request finishes and rethrows its failure, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PurgeRecycleBinItemAsync(ByVal AuthenticationTicket As String, ByVal ItemHandler As String)
        ' Forwards to the overload that takes a user state, passing Nothing, so completion
        ' handlers receive no user state for this call.
        Me.PurgeRecycleBinItemAsync(AuthenticationTicket, ItemHandler, Nothing)
    End Sub
    
End Class
