' Client-side SOAP proxy methods that call a remote folder and document service over HTTP, each
' handing back the raw XML node from the response. Every operation comes in three forms that share
' one wire contract: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based Async pair through InvokeAsync. The Async form reports back
' through a private OnXxxOperationCompleted handler, which raises the matching XxxCompleted event.
' The SOAP action, namespaces and literal wrapped encoding are declared only on the blocking
' method; the other two forms reach that metadata through the operation name string they pass to
' the base class. Each call sends the authentication ticket as its first argument, and these
' methods store nothing between calls, so callers must supply it every time.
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
    ''' The first argument becomes the SOAPAction header. Wrapped style puts the parameters inside
    ''' one element named after the operation, in the request namespace, and literal use sends them
    ''' without SOAP encoding. Begin, End and Async carry no attribute of their own: the base class
    ''' finds this one by the method name string, so renaming this method without changing the
    ''' strings breaks all three forms.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSubFoldersCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSubFoldersCount(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Invoke serializes the array by position against this method's parameter list, so the
        ' order here must stay AuthenticationTicket, then Path. A SOAP fault comes back as a
        ' SoapException thrown from this call.
        Dim results() As Object = Me.Invoke("GetSubFoldersCount", New Object() {AuthenticationTicket, Path})
        ' The first element of the results array is the body of the response element. CType passes
        ' Nothing straight through and throws InvalidCastException for any other type, so callers
        ' must be ready for a Nothing node as well as XML they have to parse themselves.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The returned IAsyncResult must later go to
    ''' EndGetSubFoldersCount, and callback may be Nothing if the caller polls or waits on it
    ''' instead.
    ''' </summary>
    Public Function BeginGetSubFoldersCount(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSubFoldersCount", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Give this only the IAsyncResult from BeginGetSubFoldersCount on this same proxy. EndInvoke
    ''' blocks until the reply arrives and rethrows any fault or transport error at this point, not
    ''' at Begin.
    ''' </summary>
    Public Function EndGetSubFoldersCount(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Calls started this way cannot be told apart in the completion
    ''' event and cannot be singled out for cancellation.
    ''' </summary>
    Public Overloads Sub GetSubFoldersCountAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetSubFoldersCountAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    Public Overloads Sub GetSubFoldersCountAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The completion delegate is created on the first Async call and cached in the field.
        ' Later calls reuse it, so one delegate serves every pending GetSubFoldersCount request on
        ' this instance.
        If (Me.GetSubFoldersCountOperationCompleted Is Nothing) Then
            Me.GetSubFoldersCountOperationCompleted = AddressOf Me.OnGetSubFoldersCountOperationCompleted
        End If
        ' InvokeAsync does not throw for server faults; errors arrive in the event arguments
        ' instead. A non-null userState must be unique among operations still running on this
        ' proxy, because the base class tracks pending calls by that object and rejects a
        ' duplicate.
        Me.InvokeAsync("GetSubFoldersCount", New Object() {AuthenticationTicket, Path}, Me.GetSubFoldersCountOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the InvokeAsync request finishes, through the synchronization context captured
    ''' when the call started. On a UI thread that means handlers run back on that thread.
    ''' </summary>
    Private Sub OnGetSubFoldersCountOperationCompleted(ByVal arg As Object)
        ' GetSubFoldersCountCompletedEvent is the hidden delegate field behind the
        ' GetSubFoldersCountCompleted event. Testing it skips building event arguments when
        ' nothing is subscribed.
        If (Not (Me.GetSubFoldersCountCompletedEvent) Is Nothing) Then
            ' The base class always passes InvokeCompletedEventArgs here, even though the delegate
            ' signature takes Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. Handlers must check
            ' Error and Cancelled before reading any result.
            RaiseEvent GetSubFoldersCountCompleted(Me, New GetSubFoldersCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same action, namespace and wrapped literal layout as the other operations, for the
    ''' GetParentFolderIDs name. Unlike the path-based calls, this one identifies its folder by an
    ''' integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetParentFolderIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetParentFolderIDs(ByVal AuthenticationTicket As String, ByVal FolderID As Integer) As System.Xml.XmlNode
        ' FolderID is boxed into the argument array and serialized as an integer element. Any
        ' Integer value, zero and negatives included, is sent as given, with no check here.
        Dim results() As Object = Me.Invoke("GetParentFolderIDs", New Object() {AuthenticationTicket, FolderID})
        ' Any meaning of the parent IDs lives inside the returned XML, which this proxy never
        ' interprets.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form of GetParentFolderIDs. The argument array must match the blocking call's order
    ''' exactly, because the same serializer metadata is applied to it.
    ''' </summary>
    Public Function BeginGetParentFolderIDs(ByVal AuthenticationTicket As String, ByVal FolderID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetParentFolderIDs", New Object() {AuthenticationTicket, FolderID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke surfaces here any error raised while the background request ran.
    ''' </summary>
    Public Function EndGetParentFolderIDs(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Convenience overload with no user state, forwarding to the full overload below.
    ''' </summary>
    Public Overloads Sub GetParentFolderIDsAsync(ByVal AuthenticationTicket As String, ByVal FolderID As Integer)
        Me.GetParentFolderIDsAsync(AuthenticationTicket, FolderID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same event-based flow as the other Async methods, with its own cached delegate field and its
    ''' own completion event.
    ''' </summary>
    Public Overloads Sub GetParentFolderIDsAsync(ByVal AuthenticationTicket As String, ByVal FolderID As Integer, ByVal userState As Object)
        If (Me.GetParentFolderIDsOperationCompleted Is Nothing) Then
            Me.GetParentFolderIDsOperationCompleted = AddressOf Me.OnGetParentFolderIDsOperationCompleted
        End If
        ' If the same non-null userState is already in use by another operation still in flight on
        ' this proxy, this call throws instead of starting.
        Me.InvokeAsync("GetParentFolderIDs", New Object() {AuthenticationTicket, FolderID}, Me.GetParentFolderIDsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs back on the context captured when GetParentFolderIDsAsync began.
    ''' </summary>
    Private Sub OnGetParentFolderIDsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetParentFolderIDsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments wrap the raw results array; the XmlNode sits at index zero.
            RaiseEvent GetParentFolderIDsCompleted(Me, New GetParentFolderIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Declares the wire contract for GetFolder; the four Boolean flags travel as separate child
    ''' elements of the wrapped request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolder(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean) As System.Xml.XmlNode
        ' The array order (ticket, path, WithRules, withPropertySets, withSecurity, withOwner)
        ' must match the parameter list. Swapping two Booleans would still compile and serialize,
        ' but would send the wrong flag under each element name. For example, calling with True,
        ' False, False, False sends only WithRules as true.
        Dim results() As Object = Me.Invoke("GetFolder", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner})
        ' Only the first element of the results array is read, so the response is expected to
        ' carry a single return element.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form of GetFolder, taking the same six service arguments ahead of callback and
    ''' asyncState.
    ''' </summary>
    Public Function BeginGetFolder(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFolder", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if the request has not finished yet, and rethrows a fault from the service.
    ''' </summary>
    Public Function EndGetFolder(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards all six service arguments unchanged with a Nothing user state.
    ''' </summary>
    Public Overloads Sub GetFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean)
        Me.GetFolderAsync(AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based GetFolder, sharing the same lazily created completion delegate across calls.
    ''' </summary>
    Public Overloads Sub GetFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal userState As Object)
        If (Me.GetFolderOperationCompleted Is Nothing) Then
            Me.GetFolderOperationCompleted = AddressOf Me.OnGetFolderOperationCompleted
        End If
        ' Same argument order as the blocking GetFolder; the base class queues the request and
        ' returns at once.
        Me.InvokeAsync("GetFolder", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner}, Me.GetFolderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for GetFolderAsync; a failed request still reaches this handler, with Error
    ''' set.
    ''' </summary>
    Private Sub OnGetFolderOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once per completed GetFolderAsync call, carrying back the caller's userState
            ' so handlers can match replies to requests.
            RaiseEvent GetFolderCompleted(Me, New GetFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wire contract for GetDocument. Its flags differ from GetFolder's: there is no rules flag,
    ''' and withVersions comes last.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Argument order is ticket, path, withPropertySets, withSecurity, withOwner, withVersions.
        ' It must track the parameter list, since serialization is positional.
        Dim results() As Object = Me.Invoke("GetDocument", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions})
        ' The returned node is whatever the service placed in its response element; Nothing is
        ' possible and passes through the cast.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form of GetDocument; the four flags must appear in the same order as in the blocking
    ''' call.
    ''' </summary>
    Public Function BeginGetDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocument", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs only with an IAsyncResult from BeginGetDocument on this instance.
    ''' </summary>
    Public Function EndGetDocument(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' No-state overload of GetDocumentAsync.
    ''' </summary>
    Public Overloads Sub GetDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        Me.GetDocumentAsync(AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches OnGetDocumentOperationCompleted in its field on first use, then starts the request.
    ''' </summary>
    Public Overloads Sub GetDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        If (Me.GetDocumentOperationCompleted Is Nothing) Then
            Me.GetDocumentOperationCompleted = AddressOf Me.OnGetDocumentOperationCompleted
        End If
        ' Returns before any network work completes; results come only through
        ' GetDocumentCompleted.
        Me.InvokeAsync("GetDocument", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions}, Me.GetDocumentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetDocumentAsync, run on the captured synchronization context.
    ''' </summary>
    Private Sub OnGetDocumentOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the event arguments from the base class's completion data without inspecting
            ' the result.
            RaiseEvent GetDocumentCompleted(Me, New GetDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wire contract for GetDocumentVersions, taking just the ticket and a path.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentVersions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentVersions(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Two-element argument array, in ticket, path order.
        Dim results() As Object = Me.Invoke("GetDocumentVersions", New Object() {AuthenticationTicket, Path})
        ' Any list of versions is returned inside this XML node; the proxy does not parse it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form of GetDocumentVersions.
    ''' </summary>
    Public Function BeginGetDocumentVersions(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocumentVersions", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Errors from the background request are thrown here rather than from the Begin call.
    ''' </summary>
    Public Function EndGetDocumentVersions(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' No-state overload, so the completion event cannot tell concurrent calls apart.
    ''' </summary>
    Public Overloads Sub GetDocumentVersionsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetDocumentVersionsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares one cached completion delegate across all GetDocumentVersionsAsync calls on this
    ''' instance.
    ''' </summary>
    Public Overloads Sub GetDocumentVersionsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.GetDocumentVersionsOperationCompleted Is Nothing) Then
            Me.GetDocumentVersionsOperationCompleted = AddressOf Me.OnGetDocumentVersionsOperationCompleted
        End If
        ' Queues the request; a duplicate non-null userState among pending operations is rejected
        ' by the base class.
        Me.InvokeAsync("GetDocumentVersions", New Object() {AuthenticationTicket, Path}, Me.GetDocumentVersionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetDocumentVersionsAsync.
    ''' </summary>
    Private Sub OnGetDocumentVersionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentVersionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Carries back Results, Error, Cancelled and the caller's userState unchanged.
            RaiseEvent GetDocumentVersionsCompleted(Me, New GetDocumentVersionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wire contract for GetDocumentAbstract. The integer VersionNumber follows the path in the
    ''' wrapped request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentAbstract", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentAbstract(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer) As System.Xml.XmlNode
        ' VersionNumber is sent as given, with no range check here; the service decides how to
        ' treat unusual values.
        Dim results() As Object = Me.Invoke("GetDocumentAbstract", New Object() {AuthenticationTicket, Path, VersionNumber})
        ' Reads the single return element and casts it to XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form, with VersionNumber in the third position just as in the blocking call.
    ''' </summary>
    Public Function BeginGetDocumentAbstract(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocumentAbstract", New Object() {AuthenticationTicket, Path, VersionNumber}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the request finishes; a service fault surfaces as an exception here.
    ''' </summary>
    Public Function EndGetDocumentAbstract(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' No-state overload forwarding to the full GetDocumentAbstractAsync.
    ''' </summary>
    Public Overloads Sub GetDocumentAbstractAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer)
        Me.GetDocumentAbstractAsync(AuthenticationTicket, Path, VersionNumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the completion delegate once, then reuses it for every later call.
    ''' </summary>
    Public Overloads Sub GetDocumentAbstractAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal userState As Object)
        If (Me.GetDocumentAbstractOperationCompleted Is Nothing) Then
            Me.GetDocumentAbstractOperationCompleted = AddressOf Me.OnGetDocumentAbstractOperationCompleted
        End If
        ' Argument order ticket, path, VersionNumber must match the blocking method's parameters.
        Me.InvokeAsync("GetDocumentAbstract", New Object() {AuthenticationTicket, Path, VersionNumber}, Me.GetDocumentAbstractOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetDocumentAbstractAsync.
    ''' </summary>
    Private Sub OnGetDocumentAbstractOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentAbstractCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the original userState for matching replies to requests.
            RaiseEvent GetDocumentAbstractCompleted(Me, New GetDocumentAbstractCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wire contract for GetDocumentTextOnlyContent, taking a ticket and a path only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentTextOnlyContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Same positional serialization as the other calls.
        Dim results() As Object = Me.Invoke("GetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path})
        ' Any text content arrives wrapped in an XML node, not as a String, and the caller
        ' extracts it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form of GetDocumentTextOnlyContent.
    ''' </summary>
    Public Function BeginGetDocumentTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call.
    ''' </summary>
    Public Function EndGetDocumentTextOnlyContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' No-state overload.
    ''' </summary>
    Public Overloads Sub GetDocumentTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetDocumentTextOnlyContentAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches OnGetDocumentTextOnlyContentOperationCompleted before the first request.
    ''' </summary>
    Public Overloads Sub GetDocumentTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.GetDocumentTextOnlyContentOperationCompleted Is Nothing) Then
            Me.GetDocumentTextOnlyContentOperationCompleted = AddressOf Me.OnGetDocumentTextOnlyContentOperationCompleted
        End If
        ' Starts the request on the base class's asynchronous machinery and returns at once.
        Me.InvokeAsync("GetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path}, Me.GetDocumentTextOnlyContentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetDocumentTextOnlyContentAsync.
    ''' </summary>
    Private Sub OnGetDocumentTextOnlyContentOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentTextOnlyContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the base completion data into the event arguments for this operation.
            RaiseEvent GetDocumentTextOnlyContentCompleted(Me, New GetDocumentTextOnlyContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wire contract for GetVersionTextOnlyContent. It differs from GetDocumentTextOnlyContent only
    ''' by the extra integer VersionNumber.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVersionTextOnlyContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetVersionTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer) As System.Xml.XmlNode
        ' Order is ticket, path, VersionNumber; changing it would send values under the wrong
        ' element names.
        Dim results() As Object = Me.Invoke("GetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber})
        ' Returns the response node as is, so Nothing passes through.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form, taking the same three service arguments.
    ''' </summary>
    Public Function BeginGetVersionTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs with BeginGetVersionTextOnlyContent; errors are rethrown here.
    ''' </summary>
    Public Function EndGetVersionTextOnlyContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' No-state overload.
    ''' </summary>
    Public Overloads Sub GetVersionTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer)
        Me.GetVersionTextOnlyContentAsync(AuthenticationTicket, Path, VersionNumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form with its own cached delegate field and completion event.
    ''' </summary>
    Public Overloads Sub GetVersionTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal userState As Object)
        If (Me.GetVersionTextOnlyContentOperationCompleted Is Nothing) Then
            Me.GetVersionTextOnlyContentOperationCompleted = AddressOf Me.OnGetVersionTextOnlyContentOperationCompleted
        End If
        ' Queues the three-argument request and returns at once.
        Me.InvokeAsync("GetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber}, Me.GetVersionTextOnlyContentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetVersionTextOnlyContentAsync.
    ''' </summary>
    Private Sub OnGetVersionTextOnlyContentOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetVersionTextOnlyContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once per completed call, whether it succeeded, failed or was cancelled.
            RaiseEvent GetVersionTextOnlyContentCompleted(Me, New GetVersionTextOnlyContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wire contract for SetDocumentTextOnlyContent, which sends text to the service as well as
    ''' reading a reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDocumentTextOnlyContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDocumentTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal ContentText As String) As System.Xml.XmlNode
        ' ContentText travels as a string element after the path; the proxy sends it unmodified,
        ' and XML escaping is left to the serializer.
        Dim results() As Object = Me.Invoke("SetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path, ContentText})
        ' Even this write operation returns an XML node, which the caller must inspect to learn
        ' the outcome.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form of SetDocumentTextOnlyContent.
    ''' </summary>
    Public Function BeginSetDocumentTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal ContentText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path, ContentText}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks for the reply and surfaces any server fault raised for the write.
    ''' </summary>
    Public Function EndSetDocumentTextOnlyContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' No-state overload, forwarding ContentText unchanged.
    ''' </summary>
    Public Overloads Sub SetDocumentTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal ContentText As String)
        Me.SetDocumentTextOnlyContentAsync(AuthenticationTicket, Path, ContentText, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate once, then starts the write without blocking.
    ''' </summary>
    Public Overloads Sub SetDocumentTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal ContentText As String, ByVal userState As Object)
        If (Me.SetDocumentTextOnlyContentOperationCompleted Is Nothing) Then
            Me.SetDocumentTextOnlyContentOperationCompleted = AddressOf Me.OnSetDocumentTextOnlyContentOperationCompleted
        End If
        ' Positional order ticket, path, ContentText must match the blocking method.
        Me.InvokeAsync("SetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path, ContentText}, Me.SetDocumentTextOnlyContentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetDocumentTextOnlyContentAsync.
    ''' </summary>
    Private Sub OnSetDocumentTextOnlyContentOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDocumentTextOnlyContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before treating the write as done.
            RaiseEvent SetDocumentTextOnlyContentCompleted(Me, New SetDocumentTextOnlyContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wire contract for SetVersionTextOnlyContent, the version-specific write with four request
    ''' elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetVersionTextOnlyContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetVersionTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal ContentText As String) As System.Xml.XmlNode
        ' Order is ticket, path, VersionNumber, ContentText. The integer comes before the text,
        ' unlike its order in the read calls' names.
        Dim results() As Object = Me.Invoke("SetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber, ContentText})
        ' The returned node carries the service's reply to the write, with no parsing here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form, taking the four service arguments before callback and asyncState.
    ''' </summary>
    Public Function BeginSetVersionTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal ContentText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber, ContentText}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs with BeginSetVersionTextOnlyContent on the same proxy.
    ''' </summary>
    Public Function EndSetVersionTextOnlyContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' No-state overload forwarding all four service arguments.
    ''' </summary>
    Public Overloads Sub SetVersionTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal ContentText As String)
        Me.SetVersionTextOnlyContentAsync(AuthenticationTicket, Path, VersionNumber, ContentText, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate caching as every other Async method in this class.
    ''' </summary>
    Public Overloads Sub SetVersionTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal ContentText As String, ByVal userState As Object)
        If (Me.SetVersionTextOnlyContentOperationCompleted Is Nothing) Then
            Me.SetVersionTextOnlyContentOperationCompleted = AddressOf Me.OnSetVersionTextOnlyContentOperationCompleted
        End If
        ' Queues the four-argument write; any result or error arrives through
        ' SetVersionTextOnlyContentCompleted.
        Me.InvokeAsync("SetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber, ContentText}, Me.SetVersionTextOnlyContentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetVersionTextOnlyContentAsync, run on the captured context.
    ''' </summary>
    Private Sub OnSetVersionTextOnlyContentOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetVersionTextOnlyContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw results, error, cancellation flag and user state to subscribers.
            RaiseEvent SetVersionTextOnlyContentCompleted(Me, New SetVersionTextOnlyContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
