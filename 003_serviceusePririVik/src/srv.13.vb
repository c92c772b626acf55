' Exposes a set of remote SOAP operations as ordinary methods on a SoapHttpClientProtocol
' subclass, offering each operation in four forms: a blocking call, a Begin/End pair built on
' IAsyncResult, and two event-based Async overloads that report through a matching Completed
' event. Every form hands its arguments to the base class as an object array under the operation's
' name string, and that name selects the attributed synchronous method whose attribute and
' parameter list shape the XML request for all four forms. Each operation keeps one lazily created
' callback field that its Async overloads share, and its private On...OperationCompleted method
' turns the base class's completion data into the typed event. Every operation returns the
' response as a raw XmlNode. The proxy keeps no state between calls, so the caller passes any
' AuthenticationTicket or UploadHandler string explicitly each time.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an event-based CreateURL call ends and forwards the outcome to CreateURLCompleted
    ''' handlers; every On...OperationCompleted method below follows this same shape.
    ''' </summary>
    Private Sub OnCreateURLOperationCompleted(ByVal arg As Object)
        ' The event's backing delegate is Nothing while no handler is attached, so with no
        ' subscriber the finished result, including any error, is dropped without anything being
        ' raised.
        If (Not (Me.CreateURLCompletedEvent) Is Nothing) Then
            ' The base class delivers its completion data as a plain Object, and the cast recovers
            ' the results array, error, cancel flag and user state from it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across unchanged, so a handler
            ' reads the caller's userState here to tell overlapping calls apart.
            RaiseEvent CreateURLCompleted(Me, New CreateURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first string becomes the SOAPAction header, and both wrapper elements use the given
    ''' namespace. Literal plus Wrapped put each parameter as a child element of one element named
    ''' after the operation, in declaration order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateUploadHandler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUploadHandler(ByVal AuthenticationTicket As String, ByVal PreferedChunkSize As Integer) As System.Xml.XmlNode
        ' Invoke blocks until the response arrives and serializes the array by position, so its
        ' order must match the parameter list. PreferedChunkSize goes out as given, with no range
        ' check here, so zero or negative values reach the service unchanged. A SOAP fault
        ' returned by the server surfaces as a SoapException thrown from this call.
        Dim results() As Object = Me.Invoke("CreateUploadHandler", New Object() {AuthenticationTicket, PreferedChunkSize})
        ' With no ByRef parameters the results array holds only the return value at index 0. If
        ' that element is Nothing, CType yields Nothing rather than throwing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and invokes callback when it finishes; the returned
    ''' IAsyncResult must later be handed to EndCreateUploadHandler to collect the result.
    ''' </summary>
    Public Function BeginCreateUploadHandler(ByVal AuthenticationTicket As String, ByVal PreferedChunkSize As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string, not this method's own signature, selects the serialization metadata, so
        ' the request is built from the attributed CreateUploadHandler mapping.
        Return Me.BeginInvoke("CreateUploadHandler", New Object() {AuthenticationTicket, PreferedChunkSize}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits if the call is still running and rethrows any exception raised during it, so
    ''' errors from a Begin call appear here rather than in the callback.
    ''' </summary>
    Public Function EndCreateUploadHandler(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so every call made through this overload reports the same
    ''' UserState and overlapping calls cannot be told apart in their completed args.
    ''' </summary>
    Public Overloads Sub CreateUploadHandlerAsync(ByVal AuthenticationTicket As String, ByVal PreferedChunkSize As Integer)
        Me.CreateUploadHandlerAsync(AuthenticationTicket, PreferedChunkSize, Nothing)
    End Sub
    
    Public Overloads Sub CreateUploadHandlerAsync(ByVal AuthenticationTicket As String, ByVal PreferedChunkSize As Integer, ByVal userState As Object)
        ' The callback delegate is built only on first use and stored, so later calls reuse the
        ' same instance instead of allocating a new one each time.
        If (Me.CreateUploadHandlerOperationCompleted Is Nothing) Then
            Me.CreateUploadHandlerOperationCompleted = AddressOf Me.OnCreateUploadHandlerOperationCompleted
        End If
        ' InvokeAsync returns at once. When the request finishes, the base class calls the stored
        ' callback through the synchronization context captured at the start, and
        ' OnCreateUploadHandlerOperationCompleted turns that into the CreateUploadHandlerCompleted
        ' event.
        Me.InvokeAsync("CreateUploadHandler", New Object() {AuthenticationTicket, PreferedChunkSize}, Me.CreateUploadHandlerOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUploadHandlerOperationCompleted(ByVal arg As Object)
        ' Failures in the event-based path are not thrown. They arrive in invokeArgs.Error, so a
        ' CreateUploadHandlerCompleted handler must check Error and Cancelled before relying on
        ' the result.
        If (Not (Me.CreateUploadHandlerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateUploadHandlerCompleted(Me, New CreateUploadHandlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUploadHandler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteUploadHandler(ByVal AuthenticationTicket As String, ByVal UploadHandler As String) As System.Xml.XmlNode
        ' Both strings pass through untouched. Nothing here checks that the UploadHandler value
        ' came from an earlier CreateUploadHandler call, so any value reaches the service as
        ' given.
        Dim results() As Object = Me.Invoke("DeleteUploadHandler", New Object() {AuthenticationTicket, UploadHandler})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginDeleteUploadHandler(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same two-element argument order as the blocking call: ticket first, then the
        ' handler string.
        Return Me.BeginInvoke("DeleteUploadHandler", New Object() {AuthenticationTicket, UploadHandler}, callback, asyncState)
    End Function
    
    Public Function EndDeleteUploadHandler(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub DeleteUploadHandlerAsync(ByVal AuthenticationTicket As String, ByVal UploadHandler As String)
        Me.DeleteUploadHandlerAsync(AuthenticationTicket, UploadHandler, Nothing)
    End Sub
    
    Public Overloads Sub DeleteUploadHandlerAsync(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal userState As Object)
        If (Me.DeleteUploadHandlerOperationCompleted Is Nothing) Then
            Me.DeleteUploadHandlerOperationCompleted = AddressOf Me.OnDeleteUploadHandlerOperationCompleted
        End If
        ' Each operation has its own callback field and event, so DeleteUploadHandler completions
        ' never reach CreateUploadHandler handlers even when both calls run at once.
        Me.InvokeAsync("DeleteUploadHandler", New Object() {AuthenticationTicket, UploadHandler}, Me.DeleteUploadHandlerOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUploadHandlerOperationCompleted(ByVal arg As Object)
        ' The handler check runs at completion time, not when the call starts, so a handler
        ' attached after DeleteUploadHandlerAsync but before the response arrives still receives
        ' the result.
        If (Not (Me.DeleteUploadHandlerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteUploadHandlerCompleted(Me, New DeleteUploadHandlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The byte-array parameter is marked base64Binary, so the chunk travels as base64 text in
    ''' which three bytes become four characters. For example, a 65,536-byte chunk is sent as 87,384
    ''' characters, which is 21,846 groups of four with the last group padded.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadFileChunk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadFileChunk(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileChunk() As Byte, ByVal ChunkHEXCRC As String, ByVal LastChunk As Boolean) As System.Xml.XmlNode
        ' Five values go out in this order: ticket, handler string, chunk bytes, ChunkHEXCRC and
        ' LastChunk. The checksum string is sent exactly as supplied, and nothing on this side
        ' computes it or compares it with FileChunk.
        Dim results() As Object = Me.Invoke("UploadFileChunk", New Object() {AuthenticationTicket, UploadHandler, FileChunk, ChunkHEXCRC, LastChunk})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' FileChunk carries no base64Binary attribute here, but it is still encoded the same way
    ''' because the "UploadFileChunk" name pulls in the attributed method's mapping.
    ''' </summary>
    Public Function BeginUploadFileChunk(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal FileChunk() As Byte, ByVal ChunkHEXCRC As String, ByVal LastChunk As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UploadFileChunk", New Object() {AuthenticationTicket, UploadHandler, FileChunk, ChunkHEXCRC, LastChunk}, callback, asyncState)
    End Function
    
    Public Function EndUploadFileChunk(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As with the other End methods, a missing return value gives Nothing rather than an
        ' exception.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UploadFileChunkAsync(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal FileChunk() As Byte, ByVal ChunkHEXCRC As String, ByVal LastChunk As Boolean)
        Me.UploadFileChunkAsync(AuthenticationTicket, UploadHandler, FileChunk, ChunkHEXCRC, LastChunk, Nothing)
    End Sub
    
    Public Overloads Sub UploadFileChunkAsync(ByVal AuthenticationTicket As String, ByVal UploadHandler As String, ByVal FileChunk() As Byte, ByVal ChunkHEXCRC As String, ByVal LastChunk As Boolean, ByVal userState As Object)
        If (Me.UploadFileChunkOperationCompleted Is Nothing) Then
            Me.UploadFileChunkOperationCompleted = AddressOf Me.OnUploadFileChunkOperationCompleted
        End If
        ' FileChunk goes into the argument array by reference, not as a copy. A caller reusing one
        ' buffer for successive chunks should leave it untouched until this call has completed.
        Me.InvokeAsync("UploadFileChunk", New Object() {AuthenticationTicket, UploadHandler, FileChunk, ChunkHEXCRC, LastChunk}, Me.UploadFileChunkOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadFileChunkOperationCompleted(ByVal arg As Object)
        ' The Completed event carries only the result, error, cancel flag and the caller's
        ' userState. Giving each chunk's call its own userState is how a handler matches a
        ' response to its chunk.
        If (Not (Me.UploadFileChunkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadFileChunkCompleted(Me, New UploadFileChunkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole file inline as base64 in a single request instead of in chunks. A
    ''' 3,000,000-byte file therefore becomes a 4,000,000-character element in one message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadTiffAsPDF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadTiffAsPDF(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte) As System.Xml.XmlNode
        ' The three values go out in order: ticket, Path, FileContent. Path is sent as a plain
        ' string with no checking on this side.
        Dim results() As Object = Me.Invoke("UploadTiffAsPDF", New Object() {AuthenticationTicket, Path, FileContent})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUploadTiffAsPDF(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form sends the same single inline message as the blocking call; only the
        ' waiting moves to EndUploadTiffAsPDF.
        Return Me.BeginInvoke("UploadTiffAsPDF", New Object() {AuthenticationTicket, Path, FileContent}, callback, asyncState)
    End Function
    
    Public Function EndUploadTiffAsPDF(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UploadTiffAsPDFAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte)
        Me.UploadTiffAsPDFAsync(AuthenticationTicket, Path, FileContent, Nothing)
    End Sub
    
    Public Overloads Sub UploadTiffAsPDFAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal userState As Object)
        If (Me.UploadTiffAsPDFOperationCompleted Is Nothing) Then
            Me.UploadTiffAsPDFOperationCompleted = AddressOf Me.OnUploadTiffAsPDFOperationCompleted
        End If
        ' Shares the lazy-callback pattern; the callback field for this operation is created on
        ' the first UploadTiffAsPDFAsync call and reused afterwards.
        Me.InvokeAsync("UploadTiffAsPDF", New Object() {AuthenticationTicket, Path, FileContent}, Me.UploadTiffAsPDFOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadTiffAsPDFOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadTiffAsPDFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises UploadTiffAsPDFCompleted with the base class's data unchanged; without a
            ' subscriber the outcome of the inline upload goes unseen.
            RaiseEvent UploadTiffAsPDFCompleted(Me, New UploadTiffAsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes an UploadHandler string in place of file bytes, so this request carries only three
    ''' strings and no file content.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadTiffAsPDFWithHandler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadTiffAsPDFWithHandler(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String) As System.Xml.XmlNode
        ' Argument order is ticket, Path, UploadHandler. Swapping the two strings would still
        ' compile and send, only with each value in the other's element.
        Dim results() As Object = Me.Invoke("UploadTiffAsPDFWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUploadTiffAsPDFWithHandler(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Reuses the three-string argument list of the blocking form, with callback and asyncState
        ' handled by the base class rather than sent.
        Return Me.BeginInvoke("UploadTiffAsPDFWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler}, callback, asyncState)
    End Function
    
    Public Function EndUploadTiffAsPDFWithHandler(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UploadTiffAsPDFWithHandlerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String)
        Me.UploadTiffAsPDFWithHandlerAsync(AuthenticationTicket, Path, UploadHandler, Nothing)
    End Sub
    
    Public Overloads Sub UploadTiffAsPDFWithHandlerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal userState As Object)
        If (Me.UploadTiffAsPDFWithHandlerOperationCompleted Is Nothing) Then
            Me.UploadTiffAsPDFWithHandlerOperationCompleted = AddressOf Me.OnUploadTiffAsPDFWithHandlerOperationCompleted
        End If
        ' The three strings plus userState are all this call needs; the content itself is not part
        ' of this request.
        Me.InvokeAsync("UploadTiffAsPDFWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler}, Me.UploadTiffAsPDFWithHandlerOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadTiffAsPDFWithHandlerOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadTiffAsPDFWithHandlerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadTiffAsPDFWithHandlerCompleted(Me, New UploadTiffAsPDFWithHandlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same three-string shape as UploadTiffAsPDFWithHandler. Only the operation name
    ''' differs, and with it the SOAPAction and wrapper element, so an incorrect name string would
    ''' silently call the other operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocumentWithHandler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocumentWithHandler(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("UploadDocumentWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUploadDocumentWithHandler(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' As elsewhere, the name string passed here must match the attributed method name exactly,
        ' or the base class cannot find the mapping for the request.
        Return Me.BeginInvoke("UploadDocumentWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler}, callback, asyncState)
    End Function
    
    Public Function EndUploadDocumentWithHandler(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UploadDocumentWithHandlerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String)
        Me.UploadDocumentWithHandlerAsync(AuthenticationTicket, Path, UploadHandler, Nothing)
    End Sub
    
    Public Overloads Sub UploadDocumentWithHandlerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal userState As Object)
        If (Me.UploadDocumentWithHandlerOperationCompleted Is Nothing) Then
            Me.UploadDocumentWithHandlerOperationCompleted = AddressOf Me.OnUploadDocumentWithHandlerOperationCompleted
        End If
        ' Uses its own callback field, separate from the TIFF variant, so completions of the two
        ' look-alike operations raise different events.
        Me.InvokeAsync("UploadDocumentWithHandler", New Object() {AuthenticationTicket, Path, UploadHandler}, Me.UploadDocumentWithHandlerOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadDocumentWithHandlerOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadDocumentWithHandlerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocumentWithHandlerCompleted(Me, New UploadDocumentWithHandlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The numeric suffix makes this a distinct remote operation with its own action and wrapper
    ''' name, not an overload of UploadDocumentWithHandler. It adds VersionComments as a fourth
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocumentWithHandler1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocumentWithHandler1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String) As System.Xml.XmlNode
        ' Four values in order: ticket, Path, UploadHandler, VersionComments; VersionComments is
        ' sent as given, including when it is empty.
        Dim results() As Object = Me.Invoke("UploadDocumentWithHandler1", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUploadDocumentWithHandler1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UploadDocumentWithHandler1", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments}, callback, asyncState)
    End Function
    
    Public Function EndUploadDocumentWithHandler1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UploadDocumentWithHandler1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String)
        ' Delegates with userState Nothing, so completions from this overload all carry the same
        ' UserState.
        Me.UploadDocumentWithHandler1Async(AuthenticationTicket, Path, UploadHandler, VersionComments, Nothing)
    End Sub
    
    Public Overloads Sub UploadDocumentWithHandler1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal userState As Object)
        If (Me.UploadDocumentWithHandler1OperationCompleted Is Nothing) Then
            Me.UploadDocumentWithHandler1OperationCompleted = AddressOf Me.OnUploadDocumentWithHandler1OperationCompleted
        End If
        Me.InvokeAsync("UploadDocumentWithHandler1", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments}, Me.UploadDocumentWithHandler1OperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadDocumentWithHandler1OperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadDocumentWithHandler1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocumentWithHandler1Completed(Me, New UploadDocumentWithHandler1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds three Short values, which serialize as xs:short, so each lies in -32768 to 32767 as the
    ''' Short type already ensures. For example, 2, 1 and 0 go out as elements with text 2, 1 and 0
    ''' after VersionComments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocumentWithHandler2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocumentWithHandler2(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal MPVersionMajor As Short, ByVal MPVersionMinor As Short, ByVal MPVersionRevision As Short) As System.Xml.XmlNode
        ' The array maps by index: 0 ticket, 1 Path, 2 UploadHandler, 3 VersionComments, and 4 to
        ' 6 MPVersionMajor, MPVersionMinor and MPVersionRevision. Reordering the three Shorts
        ' would compile but put each number in the wrong element.
        Dim results() As Object = Me.Invoke("UploadDocumentWithHandler2", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments, MPVersionMajor, MPVersionMinor, MPVersionRevision})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUploadDocumentWithHandler2(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal MPVersionMajor As Short, ByVal MPVersionMinor As Short, ByVal MPVersionRevision As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must list the seven values in exactly the same order as the blocking call, because the
        ' attributed method's parameter list decides which element each position fills.
        Return Me.BeginInvoke("UploadDocumentWithHandler2", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments, MPVersionMajor, MPVersionMinor, MPVersionRevision}, callback, asyncState)
    End Function
    
    Public Function EndUploadDocumentWithHandler2(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UploadDocumentWithHandler2Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal MPVersionMajor As Short, ByVal MPVersionMinor As Short, ByVal MPVersionRevision As Short)
        Me.UploadDocumentWithHandler2Async(AuthenticationTicket, Path, UploadHandler, VersionComments, MPVersionMajor, MPVersionMinor, MPVersionRevision, Nothing)
    End Sub
    
    Public Overloads Sub UploadDocumentWithHandler2Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal UploadHandler As String, ByVal VersionComments As String, ByVal MPVersionMajor As Short, ByVal MPVersionMinor As Short, ByVal MPVersionRevision As Short, ByVal userState As Object)
        If (Me.UploadDocumentWithHandler2OperationCompleted Is Nothing) Then
            Me.UploadDocumentWithHandler2OperationCompleted = AddressOf Me.OnUploadDocumentWithHandler2OperationCompleted
        End If
        ' Seven values plus userState; the callback field is shared by both
        ' UploadDocumentWithHandler2Async overloads.
        Me.InvokeAsync("UploadDocumentWithHandler2", New Object() {AuthenticationTicket, Path, UploadHandler, VersionComments, MPVersionMajor, MPVersionMinor, MPVersionRevision}, Me.UploadDocumentWithHandler2OperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadDocumentWithHandler2OperationCompleted(ByVal arg As Object)
        ' If no handler is attached when the response arrives, the result and any error are
        ' discarded.
        If (Not (Me.UploadDocumentWithHandler2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadDocumentWithHandler2Completed(Me, New UploadDocumentWithHandler2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Inline counterpart of the handler-based uploads: the full content is base64-encoded into one
    ''' request, growing by a third, so 300 bytes become 400 characters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadDocument(ByVal AuthenticationTicket As String, ByVal Path As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileContent() As Byte) As System.Xml.XmlNode
        ' Three values in order: ticket, Path, FileContent. The byte array is referenced, not
        ' copied, into the argument list.
        Dim results() As Object = Me.Invoke("UploadDocument", New Object() {AuthenticationTicket, Path, FileContent})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUploadDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form carries the same inline payload; EndUploadDocument must later receive the
        ' returned IAsyncResult to collect the reply.
        Return Me.BeginInvoke("UploadDocument", New Object() {AuthenticationTicket, Path, FileContent}, callback, asyncState)
    End Function
    
    Public Function EndUploadDocument(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke rethrows any failure of the inline upload, such as a SOAP fault, at this
        ' point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UploadDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte)
        Me.UploadDocumentAsync(AuthenticationTicket, Path, FileContent, Nothing)
    End Sub
    
    Public Overloads Sub UploadDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FileContent() As Byte, ByVal userState As Object)
        If (Me.UploadDocumentOperationCompleted Is Nothing) Then
            Me.UploadDocumentOperationCompleted = AddressOf Me.OnUploadDocumentOperationCompleted
        End If
        ' Works like the other Async paths: it returns at once and reports through
        ' UploadDocumentCompleted, created lazily on the first call.
        Me.InvokeAsync("UploadDocument", New Object() {AuthenticationTicket, Path, FileContent}, Me.UploadDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadDocumentOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The last typed event raised here; it forwards the same four values as the others, so
            ' a handler checks Error before reading the result.
            RaiseEvent UploadDocumentCompleted(Me, New UploadDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
