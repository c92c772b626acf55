' Calls a remote SOAP service over HTTP to read and change property sets, ownership, folder rules
' and folder or document properties at a path, each call sending an authentication ticket string
' first. Operations come in up to three forms that share one wire call: a blocking Invoke, a
' Begin/End pair on the IAsyncResult pattern, and an event-based Async call whose result comes
' back through a private completion method that raises a Completed event. Each Async form creates
' its completion delegate on first use and keeps it in a field for that operation. Each result is
' returned as an XmlNode taken from slot 0 of the result array.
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
    Public Overloads Function BeginGetPropertySets(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetPropertySets without blocking. The operation name string must match a SOAP
        ' method of this class, because the base class reads that method's attributes to build the
        ' request. The array order, ticket then path, becomes the order of the wrapped request
        ' elements. The returned IAsyncResult must later be handed to EndGetPropertySets, and
        ' asyncState comes back in its AsyncState.
        Return Me.BeginInvoke("GetPropertySets", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetPropertySets(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the call started by BeginGetPropertySets finishes; a SOAP fault or
        ' transport error from that call is thrown here rather than from Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply carries a single return value, so slot 0 holds it. A Nothing value passes
        ' through CType as Nothing, while a value of another type would throw
        ' InvalidCastException.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' With no userState, the completed event's UserState is Nothing, so callers that start
        ' several GetPropertySets calls at once cannot tell the results apart by state.
        Me.GetPropertySetsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPropertySetsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The delegate is built on first use and then cached, so later calls hand InvokeAsync the
        ' same callback instead of creating a new one each time.
        If (Me.GetPropertySetsOperationCompleted Is Nothing) Then
            Me.GetPropertySetsOperationCompleted = AddressOf Me.OnGetPropertySetsOperationCompleted
        End If
        ' Returns at once. When the call ends, the base class passes an InvokeCompletedEventArgs
        ' to the cached callback, which for event-based calls runs on the synchronization context
        ' captured when the call began, such as a UI thread.
        Me.InvokeAsync("GetPropertySets", New Object() {AuthenticationTicket, Path}, Me.GetPropertySetsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped base-class completion callback to the typed GetPropertySetsCompleted
    ''' event. arg is expected to be the InvokeCompletedEventArgs passed by InvokeAsync; the CType
    ''' below would throw for any other type.
    ''' </summary>
    Private Sub OnGetPropertySetsOperationCompleted(ByVal arg As Object)
        ' GetPropertySetsCompletedEvent is the event's backing delegate; when no handler is
        ' attached, the result is dropped without building event args.
        If (Not (Me.GetPropertySetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied through unchanged, and the raw Results
            ' array is handed to the typed args.
            RaiseEvent GetPropertySetsCompleted(Me, New GetPropertySetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddPropertySetRow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddPropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String) As System.Xml.XmlNode
        ' Sends AddPropertySetRow and blocks for the reply. xmlpset is a String, so any XML it
        ' holds is sent as escaped text inside its element, not as child nodes.
        Dim results() As Object = Me.Invoke("AddPropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset})
        ' Slot 0 is the service's reply node; a failed call throws from Invoke before this cast is
        ' reached.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginAddPropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same three arguments in the same order as the blocking AddPropertySetRow, so
        ' both forms produce the same request.
        Return Me.BeginInvoke("AddPropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndAddPropertySetRow(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult returned by BeginAddPropertySetRow; errors raised during
        ' the call are thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String)
        ' Forwards to the four-argument overload with a Nothing user state.
        Me.AddPropertySetRowAsync(AuthenticationTicket, Path, xmlpset, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddPropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal userState As Object)
        ' Each operation has its own cached delegate field, so completions for AddPropertySetRow
        ' never reach another operation's event.
        If (Me.AddPropertySetRowOperationCompleted Is Nothing) Then
            Me.AddPropertySetRowOperationCompleted = AddressOf Me.OnAddPropertySetRowOperationCompleted
        End If
        ' Nothing is returned here; the outcome comes back only through
        ' AddPropertySetRowCompleted.
        Me.InvokeAsync("AddPropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, Me.AddPropertySetRowOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddPropertySetRowOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is attached to AddPropertySetRowCompleted.
        If (Not (Me.AddPropertySetRowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args take the raw Results array along with the error, cancellation flag
            ' and user state from the base call.
            RaiseEvent AddPropertySetRowCompleted(Me, New AddPropertySetRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePropertySetRow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdatePropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String) As System.Xml.XmlNode
        ' Same request shape as AddPropertySetRow and DeletePropertySetRow: three strings in
        ' ticket, path, xmlpset order. Only the operation name and the SOAP action differ.
        Dim results() As Object = Me.Invoke("UpdatePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset})
        ' Returns the reply node from slot 0; Nothing passes through unchanged.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginUpdatePropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts UpdatePropertySetRow without blocking; the callback fires when the reply or an
        ' error arrives, and EndUpdatePropertySetRow must then be called to collect it.
        Return Me.BeginInvoke("UpdatePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndUpdatePropertySetRow(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any fault from the call started by BeginUpdatePropertySetRow before the result
        ' is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdatePropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String)
        ' Forwards with a Nothing user state.
        Me.UpdatePropertySetRowAsync(AuthenticationTicket, Path, xmlpset, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdatePropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal userState As Object)
        ' Creates the UpdatePropertySetRow completion delegate once and reuses it on later calls.
        If (Me.UpdatePropertySetRowOperationCompleted Is Nothing) Then
            Me.UpdatePropertySetRowOperationCompleted = AddressOf Me.OnUpdatePropertySetRowOperationCompleted
        End If
        ' The argument array must stay in step with the blocking UpdatePropertySetRow, since both
        ' build the same wrapped request.
        Me.InvokeAsync("UpdatePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, Me.UpdatePropertySetRowOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdatePropertySetRowOperationCompleted(ByVal arg As Object)
        ' No args are built when UpdatePropertySetRowCompleted has no subscribers.
        If (Not (Me.UpdatePropertySetRowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the base call's results, error, cancellation flag and user state to
            ' subscribers in typed form.
            RaiseEvent UpdatePropertySetRowCompleted(Me, New UpdatePropertySetRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePropertySetRow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String) As System.Xml.XmlNode
        ' Sends DeletePropertySetRow with the same three string arguments as the add and update
        ' calls and blocks until the service replies.
        Dim results() As Object = Me.Invoke("DeletePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset})
        ' The reply node comes from slot 0 of the result array.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginDeletePropertySetRow(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts DeletePropertySetRow asynchronously; pair it with EndDeletePropertySetRow using
        ' the returned IAsyncResult.
        Return Me.BeginInvoke("DeletePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndDeletePropertySetRow(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Errors from the delete call are thrown here, not from Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String)
        ' Forwards with a Nothing user state.
        Me.DeletePropertySetRowAsync(AuthenticationTicket, Path, xmlpset, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeletePropertySetRowAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlpset As String, ByVal userState As Object)
        ' Caches the DeletePropertySetRow completion delegate on first use.
        If (Me.DeletePropertySetRowOperationCompleted Is Nothing) Then
            Me.DeletePropertySetRowOperationCompleted = AddressOf Me.OnDeletePropertySetRowOperationCompleted
        End If
        ' Completion is reported later through DeletePropertySetRowCompleted on the captured
        ' context.
        Me.InvokeAsync("DeletePropertySetRow", New Object() {AuthenticationTicket, Path, xmlpset}, Me.DeletePropertySetRowOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeletePropertySetRowOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the completion is ignored.
        If (Not (Me.DeletePropertySetRowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base results, error, cancellation flag and user state in the typed args.
            RaiseEvent DeletePropertySetRowCompleted(Me, New DeletePropertySetRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOwner(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Reads the owner of the item at Path, with only the ticket and path as arguments, and
        ' blocks for the reply node.
        Dim results() As Object = Me.Invoke("GetOwner", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetOwner(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetOwner without blocking; the same two arguments in the same order as the
        ' blocking call.
        Return Me.BeginInvoke("GetOwner", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetOwner(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must be given the IAsyncResult from BeginGetOwner; any fault from the call is thrown
        ' here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOwnerAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with a Nothing user state.
        Me.GetOwnerAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOwnerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Builds the GetOwner completion delegate only once per instance.
        If (Me.GetOwnerOperationCompleted Is Nothing) Then
            Me.GetOwnerOperationCompleted = AddressOf Me.OnGetOwnerOperationCompleted
        End If
        ' Sends the request in the background and returns immediately; the result goes to
        ' GetOwnerCompleted.
        Me.InvokeAsync("GetOwner", New Object() {AuthenticationTicket, Path}, Me.GetOwnerOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOwnerOperationCompleted(ByVal arg As Object)
        ' Avoids work when GetOwnerCompleted has no handlers.
        If (Not (Me.GetOwnerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw results array plus error, cancellation flag and user
            ' state.
            RaiseEvent GetOwnerCompleted(Me, New GetOwnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetOwner(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewOwnerUserName As String, ByVal ApplytoTree As Boolean) As System.Xml.XmlNode
        ' ApplytoTree is boxed into the Object array and sent as a boolean element after
        ' NewOwnerUserName; the order ticket, path, new owner, flag must match the method's
        ' parameters.
        Dim results() As Object = Me.Invoke("SetOwner", New Object() {AuthenticationTicket, Path, NewOwnerUserName, ApplytoTree})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginSetOwner(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewOwnerUserName As String, ByVal ApplytoTree As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same four values in the same order as the blocking SetOwner, followed by the
        ' callback and state used by BeginInvoke.
        Return Me.BeginInvoke("SetOwner", New Object() {AuthenticationTicket, Path, NewOwnerUserName, ApplytoTree}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndSetOwner(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Collects the SetOwner reply; a fault from the service is thrown from this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetOwnerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewOwnerUserName As String, ByVal ApplytoTree As Boolean)
        ' Forwards with a Nothing user state.
        Me.SetOwnerAsync(AuthenticationTicket, Path, NewOwnerUserName, ApplytoTree, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOwnerAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewOwnerUserName As String, ByVal ApplytoTree As Boolean, ByVal userState As Object)
        ' Lazily creates and caches the SetOwner completion delegate.
        If (Me.SetOwnerOperationCompleted Is Nothing) Then
            Me.SetOwnerOperationCompleted = AddressOf Me.OnSetOwnerOperationCompleted
        End If
        ' Returns at once; the outcome arrives through SetOwnerCompleted.
        Me.InvokeAsync("SetOwner", New Object() {AuthenticationTicket, Path, NewOwnerUserName, ApplytoTree}, Me.SetOwnerOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetOwnerOperationCompleted(ByVal arg As Object)
        ' Skips raising when nobody handles SetOwnerCompleted.
        If (Not (Me.SetOwnerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetOwnerCompleted(Me, New SetOwnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolderRules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolderRules(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Reads the folder rules at Path and blocks; the rules come back as the XmlNode in slot 0.
        Dim results() As Object = Me.Invoke("GetFolderRules", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginGetFolderRules(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetFolderRules; complete it with EndGetFolderRules and the returned IAsyncResult.
        Return Me.BeginInvoke("GetFolderRules", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetFolderRules(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the GetFolderRules call ends and rethrows any error it raised.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFolderRulesAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetFolderRulesAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFolderRulesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Creates the GetFolderRules completion delegate on first use only.
        If (Me.GetFolderRulesOperationCompleted Is Nothing) Then
            Me.GetFolderRulesOperationCompleted = AddressOf Me.OnGetFolderRulesOperationCompleted
        End If
        Me.InvokeAsync("GetFolderRules", New Object() {AuthenticationTicket, Path}, Me.GetFolderRulesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFolderRulesOperationCompleted(ByVal arg As Object)
        ' Nothing is raised unless GetFolderRulesCompleted has a handler.
        If (Not (Me.GetFolderRulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFolderRulesCompleted(Me, New GetFolderRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetFolderRules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetFolderRules(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlRules As System.Xml.XmlNode, ByVal ApplyToTree As Boolean) As System.Xml.XmlNode
        ' xmlRules is an XmlNode, so unlike the xmlpset strings its content is written into the
        ' request as XML inside the xmlRules element; ApplyToTree is sent as a boolean after it.
        Dim results() As Object = Me.Invoke("SetFolderRules", New Object() {AuthenticationTicket, Path, xmlRules, ApplyToTree})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginSetFolderRules(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlRules As System.Xml.XmlNode, ByVal ApplyToTree As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four arguments in the same order as the blocking SetFolderRules, so both forms send
        ' an identical request.
        Return Me.BeginInvoke("SetFolderRules", New Object() {AuthenticationTicket, Path, xmlRules, ApplyToTree}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndSetFolderRules(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Collects the SetFolderRules reply and rethrows any fault from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetFolderRulesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlRules As System.Xml.XmlNode, ByVal ApplyToTree As Boolean)
        Me.SetFolderRulesAsync(AuthenticationTicket, Path, xmlRules, ApplyToTree, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetFolderRulesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal xmlRules As System.Xml.XmlNode, ByVal ApplyToTree As Boolean, ByVal userState As Object)
        ' Caches the SetFolderRules completion delegate for reuse.
        If (Me.SetFolderRulesOperationCompleted Is Nothing) Then
            Me.SetFolderRulesOperationCompleted = AddressOf Me.OnSetFolderRulesOperationCompleted
        End If
        Me.InvokeAsync("SetFolderRules", New Object() {AuthenticationTicket, Path, xmlRules, ApplyToTree}, Me.SetFolderRulesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetFolderRulesOperationCompleted(ByVal arg As Object)
        ' Skips building args when SetFolderRulesCompleted has no subscribers.
        If (Not (Me.SetFolderRulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetFolderRulesCompleted(Me, New SetFolderRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateFolderProperties", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateFolderProperties(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewFolderName As String, ByVal NewDescription As String) As System.Xml.XmlNode
        ' Sends a new folder name and description for the folder at Path; the four strings go in
        ' ticket, path, name, description order.
        Dim results() As Object = Me.Invoke("UpdateFolderProperties", New Object() {AuthenticationTicket, Path, NewFolderName, NewDescription})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginUpdateFolderProperties(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewFolderName As String, ByVal NewDescription As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts UpdateFolderProperties asynchronously with the same argument order as the
        ' blocking call.
        Return Me.BeginInvoke("UpdateFolderProperties", New Object() {AuthenticationTicket, Path, NewFolderName, NewDescription}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndUpdateFolderProperties(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must be paired with BeginUpdateFolderProperties; errors surface here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateFolderPropertiesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewFolderName As String, ByVal NewDescription As String)
        Me.UpdateFolderPropertiesAsync(AuthenticationTicket, Path, NewFolderName, NewDescription, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateFolderPropertiesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewFolderName As String, ByVal NewDescription As String, ByVal userState As Object)
        ' Builds the UpdateFolderProperties completion delegate once.
        If (Me.UpdateFolderPropertiesOperationCompleted Is Nothing) Then
            Me.UpdateFolderPropertiesOperationCompleted = AddressOf Me.OnUpdateFolderPropertiesOperationCompleted
        End If
        Me.InvokeAsync("UpdateFolderProperties", New Object() {AuthenticationTicket, Path, NewFolderName, NewDescription}, Me.UpdateFolderPropertiesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateFolderPropertiesOperationCompleted(ByVal arg As Object)
        ' No args are built without a handler on UpdateFolderPropertiesCompleted.
        If (Not (Me.UpdateFolderPropertiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateFolderPropertiesCompleted(Me, New UpdateFolderPropertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentProperties", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentProperties(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String) As System.Xml.XmlNode
        ' Sends five strings for a document: ticket, path, new name, new description and new
        ' update instructions, in that order, and blocks for the reply node.
        Dim results() As Object = Me.Invoke("UpdateDocumentProperties", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Function BeginUpdateDocumentProperties(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts UpdateDocumentProperties asynchronously; the five values must keep the same order
        ' as the blocking call.
        Return Me.BeginInvoke("UpdateDocumentProperties", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndUpdateDocumentProperties(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Collects the UpdateDocumentProperties reply, rethrowing any fault from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentPropertiesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String)
        Me.UpdateDocumentPropertiesAsync(AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDocumentPropertiesAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal userState As Object)
        ' Lazily creates the UpdateDocumentProperties completion delegate.
        If (Me.UpdateDocumentPropertiesOperationCompleted Is Nothing) Then
            Me.UpdateDocumentPropertiesOperationCompleted = AddressOf Me.OnUpdateDocumentPropertiesOperationCompleted
        End If
        Me.InvokeAsync("UpdateDocumentProperties", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions}, Me.UpdateDocumentPropertiesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDocumentPropertiesOperationCompleted(ByVal arg As Object)
        ' The completion is dropped when UpdateDocumentPropertiesCompleted has no handlers.
        If (Not (Me.UpdateDocumentPropertiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDocumentPropertiesCompleted(Me, New UpdateDocumentPropertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentProperties1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentProperties1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal NewDocumentName As String, ByVal NewDescription As String, ByVal NewUpdateInstructions As String, ByVal NewDocumentSource As String, ByVal NewDocumentLanguage As String, ByVal NewDocumentAuthor As String) As System.Xml.XmlNode
        ' A separate operation from UpdateDocumentProperties, with its own name and SOAP action
        ' ending in 1. It adds source, language and author strings after the update instructions,
        ' giving eight wrapped elements that must stay in this order.
        Dim results() As Object = Me.Invoke("UpdateDocumentProperties1", New Object() {AuthenticationTicket, Path, NewDocumentName, NewDescription, NewUpdateInstructions, NewDocumentSource, NewDocumentLanguage, NewDocumentAuthor})
        ' Returns the reply node from slot 0, the same way as the other operations.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
End Class
